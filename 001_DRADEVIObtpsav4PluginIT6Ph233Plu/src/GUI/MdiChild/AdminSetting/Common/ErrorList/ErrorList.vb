' Collects the input errors found across the admin setting screens. Each CErrorItem records one
' error's screen type, list position, resource code and extra message, and CErrorItemCollection
' keeps them in the order they were added. A screen looks up its own error through IsFoundError,
' which returns the first match. GetEditFlag turns the presence of any error for a tree node type
' into an edit flag. Both classes copy field by field, so the collection's Copy yields new item
' objects apart from the source.
Imports j = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace GUI.MdiChild.AdminSetting.Common.ErrorList
''' <summary> 設定ダイアログで入力エラーに該当する項目の情報を保持します </summary>
''' <remarks></remarks>
Public Class CErrorItem

	'必要至上ではない
	''' <summary> エラー項目の設定画面種別を保持します </summary>
	''' <remarks></remarks>
	Private myAdminType As CConst.TypeAdminSetting
	''' <summary> エラー箇所のリスト位置を保持します </summary>
	''' <remarks>※エラー項目が複数の場合のみ必要な情報</remarks>
	Private myItemIndex As Integer
	''' <summary> エラーに対するリソースコードを保持します </summary>
	''' <remarks></remarks>
	Private myResourceCode As String = ""
	''' <summary> エラーに対する追加説明を保持します </summary>
	''' <remarks></remarks>
	Private myDetailMessage As String = ""

	Public Property AdminType() As CConst.TypeAdminSetting
		Get
			Return myAdminType
		End Get
		Set(ByVal Value As CConst.TypeAdminSetting)
			myAdminType = Value
		End Set
	End Property

	Public Property ItemIndex() As Integer
		Get
			Return myItemIndex
		End Get
		Set(ByVal Value As Integer)
			myItemIndex = Value
		End Set
	End Property

	Public Property ResourceCode() As String
		Get
			Return myResourceCode
		End Get
		Set(ByVal Value As String)
			myResourceCode = Value
		End Set
	End Property

	Public Property DetailMessage() As String
		Get
			Return myDetailMessage
		End Get
		Set(ByVal Value As String)
			myDetailMessage = Value
		End Set
	End Property

	''' <summary>本インスタンスの"ディープコピー"を行います</summary>
	''' <returns>本インスタンスのコピー</returns>
	''' <remarks>保持するプロパティの数に依存。新しいプロパティが追加された場合、コピー処理の追加必要</remarks>
	Public Function Copy() As CErrorItem
		' Copies each field one by one; a field later added to the class stays at its default in
		' the copy unless a line is added here.
		Dim objDest As New CErrorItem
		objDest.AdminType = Me.AdminType
		objDest.ItemIndex = Me.ItemIndex
		objDest.ResourceCode = Me.ResourceCode
		objDest.DetailMessage = Me.DetailMessage
		'上記に追加する事
		Return objDest
	End Function

End Class

''' <summary> CErrorItemクラスの集合。設定画面全体から"エラー項目"を集める事ができる </summary>
''' <remarks>エラー無しの場合はこのクラスは0件の集まりである</remarks>
Public Class CErrorItemCollection
	Inherits CollectionBase
	Default Public Property Item(ByVal index As Integer) As CErrorItem
		Get
			' The cast relies on only CErrorItem objects being stored, which the typed parameters
			' of Add, Insert and this setter keep; an index outside 0 to Count-1 throws from the
			' underlying list.
			Return CType(List(index), CErrorItem)
		End Get
		Set(ByVal Value As CErrorItem)
			List(index) = Value
		End Set
	End Property
	''' <summary>要素をコレクション　末尾に追加します</summary>
	''' <param name="value">追加要素</param>
	''' <returns>追加した位置(index)を返します</returns>
	Public Function Add(ByVal value As CErrorItem) As Integer
		Return (List.Add(value))
	End Function

	''' <summary>要素を検索します</summary>
	''' <param name="value">検索要素</param>
	''' <returns>要素が存在した場合、存在する位置を返す。存在しない場合、-1が返る</returns>
	Public Function IndexOf(ByVal value As CErrorItem) As Integer
		Return (List.IndexOf(value))
	End Function

	''' <summary>要素をコレクション[index]に挿入します[index]から最後までは後ろにずれる </summary>
	''' <param name="index">挿入位置</param>
	''' <param name="value">挿入要素</param>
	''' <remarks></remarks>
	Public Sub Insert(ByVal index As Integer, ByVal value As CErrorItem)
		List.Insert(index, value)
	End Sub

	''' <summary>要素をコレクションから削除します</summary>
	''' <param name="value">削除要素</param>
	''' <remarks></remarks>
	Public Sub Remove(ByVal value As CErrorItem)
		List.Remove(value)
	End Sub

	''' <summary>要素をコレクションに含んでいるかの検査を行います</summary>
	''' <param name="value">検査要素</param>
	''' <returns>含んでいればTrueを返します</returns>
	Public Function Contains(ByVal value As CErrorItem) As Boolean
		Return (List.Contains(value))
	End Function

	''' <summary>自己の"ディープコピー"を行います</summary>
	''' <returns>コピーしたCErrorItemCollectionクラス</returns>
	''' <remarks></remarks>
	Public Function Copy() As CErrorItemCollection
		Dim objDest As New CErrorItemCollection
		Dim i As Integer
		' With an empty collection the loop body never runs and an empty collection is returned.
		For i = 0 To Count - 1
			'CErrorItemクラスのディープコピーを作成。objDestに追加
			objDest.Add(Me.Item(i).Copy)
		Next i
		Return (objDest)
	End Function

	''' <summary>自己の完全等価演算を行います</summary>
	''' <param name="objInfo">比較対象のオブジェクト</param>
	''' <returns>全ての情報が一致すればTrueが返ります</returns>
	Public Overloads Function Equals(ByVal objInfo As CErrorItemCollection) As Boolean
		' Items are compared position by position with each item's own Equals, so the same items
		' in a different order compare unequal; two empty collections give True.
		Dim i As Integer
		'同一オブジェクト内の要素が完全に一致するかをチェック
		If objInfo Is Nothing Then
			Return False
		End If
		'比較対象の要素数が異なればFalseを返す
		If objInfo.Count <> Me.Count Then Return False
		'ループを回し、要素一件ずつチェックを行う
		For i = 0 To Count - 1
			'1つでも差があればFalseを返す。調査にかなり時間(最悪O(n))かかるので注意
			If objInfo.Item(i).Equals(Me.Item(i)) = False Then Return False
		Next i
		'チェックを終え、差が無ければTrueを返す
		Return (True)
	End Function


	''' <summary> コレクション中にエラー項目があるかを調査し、存在すれば指定変数に、リソース、詳細メッセージをコピーします </summary>
	''' <param name="enmAdminType">検索対象の画面種別</param>
	''' <param name="strResource">検索結果のリソース文字列(out)</param>
	''' <param name="strDetailMessage">検索結果の詳細メッセージ(out)</param>
	''' <returns>エラーがあればTrueを返す</returns>
	''' <remarks></remarks>
	Public Function IsFoundError(ByVal enmAdminType As CConst.TypeAdminSetting, _
		 ByRef strResource As String, ByRef strDetailMessage As String, ByVal intArrayPoint As Integer) As Boolean

		Dim i As Integer
		Dim blnResult As Boolean = False
		' Only strResource is cleared up front; strDetailMessage keeps the caller's value unless a
		' match is found.
		strResource = ""
		For i = 0 To Me.Count - 1
			'検索対象のenmAdminType
			If Me.Item(i).AdminType = enmAdminType Then
				' An intArrayPoint of -1 matches any ItemIndex, otherwise the index must match
				' exactly. Example: with items (type A, index 0) and (type A, index 2), asking for
				' A with 2 returns the second item and asking with -1 returns the first, because
				' the loop stops at the first hit.
				If (intArrayPoint = -1 Or intArrayPoint = Me.Item(i).ItemIndex) Then
					strResource = Me.Item(i).ResourceCode
					strDetailMessage = Me.Item(i).DetailMessage
					blnResult = True
					Exit For
				End If
			End If
		Next
		Return (blnResult)
	End Function

	''' <summary>COM連携(ADF。作っている時のメッセージだが大体予想は付ける) において
	''' エラーリストを確認するメソッドが該当コントロールのEditFlagを変えたくて追加したメソッド
	''' エラー項目を保持している上記クラスに、その機能をほぼそのまま持たせてEditFlagを変更するメソッド</summary>
	''' <returns>EditFlag。Invalid中に要素があり、Invalidでなくなった要素は無い場合→「InvalidUpdate」
	''' そうでない場合「Enable」</returns>
	''' <remarks></remarks>
	Public Function GetEditFlag(ByVal enmTreeNodeType As CIT6Ph233PluginTypes.FunctionTreeNodeType) As j.CEnumDefine.EEditFlag
		Dim i As Integer
		Dim nRet As j.CEnumDefine.EEditFlag

		' Enable is the default, so an empty collection, or one where no item maps to the node
		' type, yields Enable.
		nRet = j.CEnumDefine.EEditFlag.Enable

		For i = 0 To Count - 1
			' Each item's screen type and list position are mapped to a tree node type by
			' CControl.GetTreeType; one match is enough to return InvalidUpdate.
			If CControl.GetTreeType(Me.Item(i).AdminType, Me.Item(i).ItemIndex) = enmTreeNodeType Then
				nRet = j.CEnumDefine.EEditFlag.InvalidUpdate
				Exit For
			End If
		Next

		Return nRet
	End Function

End Class
End Namespace
