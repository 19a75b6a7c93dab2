' Shared helpers for the mail subject, mail body text and page name list views in the device
' permanent settings: column definitions, a column reset routine, validation, and edit and error
' checks. Validator runs a CScan or a CProgramPageName through the shared Define.Validater and
' converts its error status into a resource text. ImportDataValidator applies the page name
' overload to each entered item of an imported list and flags the failures. IsSubjectEdited and
' IsContentEdited first compare the selected number in the email send defaults with an original
' copy of the settings, and only then ask the collection whether it was edited.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address

Namespace Utility

	Public Class CSubjectContent

		' 0:値列
		' 1:No列
		' 2:件名
		Public Const SUBITEM_EDIT_MODE As Integer = 0
		Public Const SUBITEM_NUMBER As Integer = 1
		Public Const SUBITEM_NAME As Integer = 2

#Region " 入力チェック "
		''' <summary>
		''' 名前印刷㷸ォ〥タイプの件名Nameのチェック
		''' </summary>
		Public Shared Function Validator(ByVal objScan As CScan, ByRef strErrorResource As String) As Boolean

			'ワーク初期化
			strErrorResource = ""

			'Validate実行
			If Not Define.Validater.Execute(objScan) Then

				'入力エラー
				'エラー情報を取得
				Dim strErrorFormatPatternValue As String = Define.Validater.ErrorFormatPatternValue
				' The error status and pattern value must be read straight after Execute, before
				' any other call on the shared Define.Validater replaces them. The local pattern
				' value is stored back after ToResource.
				strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strErrorFormatPatternValue)
				Define.Validater.ErrorFormatPatternValue = strErrorFormatPatternValue
				Return False
			End If

			Return True

		End Function

		Public Shared Function Validator(ByVal objPageName As CProgramPageName, ByRef strErrorResource As String) As Boolean

			'ワーク初期化
			strErrorResource = ""

			'Validate実行
			If Not Define.Validater.Executes(objPageName) Then

				'入力エラー
				'エラー情報を取得
				Dim strErrorFormatPatternValue As String = Define.Validater.ErrorFormatPatternValue
				strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strErrorFormatPatternValue)
				Define.Validater.ErrorFormatPatternValue = strErrorFormatPatternValue
				Return False
			End If

			Return True

		End Function
#End Region

#Region " 入力チェック(Excel取込 - ページ名) "
		Public Shared Sub ImportDataValidator(ByVal objPageNameList As CProgramPageNameList)

			' One error text variable is reused for every item, and its content is discarded,
			' since only the Boolean result decides the flag.
			Dim strErrorResource As String = ""
			For ii As Integer = 0 To objPageNameList.Count - 1

				' 値が入力されている場合のみチェック
				If objPageNameList(ii).IsEntry Then
					If Not Validator(objPageNameList(ii), strErrorResource) Then		' 入力エラーがあればエラー
						objPageNameList(ii).EditFlag = CEnumDefine.EEditFlag.Errored
					End If
				End If

			Next

		End Sub
#End Region

		Public Shared Function IsSubjectEdited(ByVal objDevicePermanentSetting As CDevicePermanentSetting, ByVal objOriginalDevicePermanentSetting As CDevicePermanentSetting) As Boolean

			Dim objSubjectNo As Integer
			' A non-numeric or missing number counts as 0. For example, a current SubjectNo of "2"
			' against an original "" compares 2 with 0 and reports an edit without consulting the
			' subject list.
			If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
				objSubjectNo = Convert.ToInt32(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
			Else
				objSubjectNo = 0
			End If
			Dim objOriginalSubjectNo As Integer
			If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
				objOriginalSubjectNo = Convert.ToInt32(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
			Else
				objOriginalSubjectNo = 0

			End If

			' A changed selection alone is enough to report an edit. Only when both numbers match
			' does the result come from SubjectSettingList.IsEdited.
			If objSubjectNo <> objOriginalSubjectNo Then
				Return True
			End If

			Return objDevicePermanentSetting.Scan.SubjectSettingList.IsEdited

		End Function
		Public Shared Function IsSubjectError(ByVal objSubjectSettingCollection As CSubjectSettingCollection) As Boolean

			Return objSubjectSettingCollection.IsError

		End Function

		Public Shared Function IsContentEdited(ByVal objDevicePermanentSetting As CDevicePermanentSetting, ByVal objOriginalDevicePermanentSetting As CDevicePermanentSetting) As Boolean

			Dim objContentNo As Integer
			' Same rule as for the subject: ContentNo text that Double.TryParse rejects is treated
			' as 0 before it is compared with the original.
			If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
				objContentNo = Convert.ToInt32(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
			Else
				objContentNo = 0
			End If
			Dim objOriginalContentNo As Integer
			If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
				objOriginalContentNo = Convert.ToInt32(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
			Else
				objOriginalContentNo = 0
			End If

			If objContentNo <> objOriginalContentNo Then
				Return True
			End If

			' With equal content numbers, the answer comes from ContentSettingList.IsEdited of the
			' current settings. The original settings are read only for the number.
			Return objDevicePermanentSetting.Scan.ContentSettingList.IsEdited

		End Function

		Public Shared Function IsContentError(ByVal objContentSettingCollection As CContentSettingCollection) As Boolean

			Return objContentSettingCollection.IsError

		End Function

		Public Shared Function CreateListContentColumns() As MainControl.CListView.CListColumnCollection

			' The content, subject and page name views share the same three indices. They differ
			' only in the header key of the name column and in the No column width, which is 40
			' here and 70 for page names.
			Return _
				New MainControl.CListView.CListColumnCollection From {
							New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""),
									  65, HorizontalAlignment.Left, True),
							New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""),
									  40, HorizontalAlignment.Center, True),
					New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_MailText", "", ""),
									  -2, HorizontalAlignment.Left, True)
								}

		End Function

		Public Shared Function CreateListSubjectColumns() As MainControl.CListView.CListColumnCollection

			Return _
				New MainControl.CListView.CListColumnCollection From {
							New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""),
									  65, HorizontalAlignment.Left, True),
							New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""),
									  40, HorizontalAlignment.Center, True),
					New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_MailTitle", "", ""),
									  -2, HorizontalAlignment.Left, True)
								}

		End Function

		'   ListColumnをセットする。
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection,
										   ByVal lstView As ListView)
			' Clear removes the ListView's rows as well as its columns, so columns never pile up
			' on a second call, but the rows must be refilled afterwards.
			lstView.Clear()
			Dim objColumns As ListView.ColumnHeaderCollection = lstView.Columns
			For Each objListColumn As MainControl.CListView.CListColumn In objListColumnCollection
				objListColumn.AddColumn(objColumns)
			Next
		End Sub

#Region " ページ名 "

		''' <summary>
		'''   PageNameListViewコラム定義情報の作成
		''' </summary>
		Public Shared Function CreateListPageNameColumns() As MainControl.CListView.CListColumnCollection

			Return _
				New MainControl.CListView.CListColumnCollection From {
							New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""),
									  65, HorizontalAlignment.Left, True),
							New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""),
									  70, HorizontalAlignment.Center, True),
					New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_PageName", "", ""),
									  -2, HorizontalAlignment.Left, True)
								}

		End Function

		Public Shared Function IsPageNameError(ByVal objPageNameSettingCollection As CProgramPageNameList) As Boolean

			Return objPageNameSettingCollection.IsError

		End Function

		'    セットリスト未作製、保存状態の場合はTrueを返却
		Public Shared Function IsPageNameEdited(ByVal objPageNameSetting As CProgramPageNameList) As Boolean

			Return objPageNameSetting.IsEdited
		End Function

#End Region

		''' <summary>
		''' Because this member is declared in the class, calls to IsNumeric inside the class
		''' resolve here rather than to the Visual Basic function. The test is only whether
		''' Double.TryParse accepts the text; the parsed value is thrown away.
		''' </summary>
		Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
			Dim fTest As Double = 0
			Return Double.TryParse(sCheck, fTest)
		End Function

	End Class

End Namespace
