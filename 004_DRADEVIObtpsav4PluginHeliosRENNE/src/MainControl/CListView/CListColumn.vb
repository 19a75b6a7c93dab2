' CListColumn holds one ListView column's number, title, width, alignment and visibility, together
' with a ColumnHeader built from those values at construction. CListColumnCollection is a typed
' list of these columns. Copy and Equals on both classes let a caller keep a snapshot of the
' column setup and compare it later. AddColumn writes a visible column into a ListView's header
' collection.
Namespace MainControl.CListView
	''' <summary>
	''' カラム管理クラス
	''' </summary>
	Public Class CListColumn
		Private myHeaderTitle As String
		Private myColumnWidth As Integer
		Private myTitleAlignment As System.Windows.Forms.HorizontalAlignment
		Private myColumnHeader As System.Windows.Forms.ColumnHeader
		Private myItemNo As Integer
		Private myColumnVisible As Boolean

		''' <summary>
		''' タイトル
		''' </summary>
		Public Property HeaderTitle() As String
			Get
				Return myHeaderTitle
			End Get
			Set(ByVal value As String)
				myHeaderTitle = value
			End Set
		End Property

		''' <summary>
		''' 幅
		''' </summary>
		Public Property ColumnWidth() As Integer
			Get
				Return myColumnWidth
			End Get
			Set(ByVal value As Integer)
				myColumnWidth = value
			End Set
		End Property

		''' <summary>
		''' 位置
		''' </summary>
		Public Property TitleAlignment() As System.Windows.Forms.HorizontalAlignment
			Get
				Return myTitleAlignment
			End Get
			Set(ByVal value As System.Windows.Forms.HorizontalAlignment)
				myTitleAlignment = value
			End Set
		End Property

		''' <summary>
		''' ColumnHeader
		''' </summary>
		Public Property ColumnHeader() As System.Windows.Forms.ColumnHeader
			Get
				Return myColumnHeader
			End Get
			Set(ByVal value As System.Windows.Forms.ColumnHeader)
				myColumnHeader = value
			End Set
		End Property

		''' <summary>
		''' 可視フラグ
		''' </summary>
		Public Property ColumnVisible() As Boolean
			Get
				Return myColumnVisible
			End Get
			Set(ByVal value As Boolean)
				myColumnVisible = value
			End Set
		End Property

		''' <summary>
		''' 列番号
		''' </summary>
		Public Property ItemNo() As Integer
			Get
				Return myItemNo
			End Get
			Set(ByVal value As Integer)
				myItemNo = value
			End Set
		End Property

		''' <summary>
		''' コンストラクタ
		''' </summary>
		''' <param name="intItemNo">Itemの番号</param>
		''' <param name="strHeader">ヘッダー文字列</param>
		''' <param name="intWidth">幅</param>
		''' <param name="objHorizontalAlignment">文字寄せ</param>
		Public Sub New(ByVal intItemNo As Integer, ByVal strHeader As String, ByVal intWidth As Integer, ByVal objHorizontalAlignment As System.Windows.Forms.HorizontalAlignment, Optional blnColumnVisible As Boolean = True)
			myItemNo = intItemNo
			myHeaderTitle = strHeader
			myColumnWidth = intWidth
			myTitleAlignment = objHorizontalAlignment
			' The header takes its values only here; later property setters change the fields, not
			' this ColumnHeader.
			myColumnHeader = New System.Windows.Forms.ColumnHeader()
			myColumnHeader.Text = myHeaderTitle
			myColumnHeader.Width = myColumnWidth
			myColumnHeader.TextAlign = myTitleAlignment
			myColumnVisible = blnColumnVisible

		End Sub

		''' <summary>
		''' コピー関数
		''' </summary>
		''' <returns>CListColumn</returns>
		Public Function Copy() As CListColumn
			' The constructor's own header is replaced by the source's instance, so the copy and
			' the original share one ColumnHeader. Because of that, the ColumnHeader check in
			' Equals passes between them.
			Return New CListColumn(Me.ItemNo, Me.HeaderTitle, Me.ColumnWidth, Me.TitleAlignment, True) With {.ColumnVisible = Me.ColumnVisible, .ColumnHeader = Me.ColumnHeader}
		End Function

		''' <summary>
		''' 一致判定
		''' </summary>
		''' <returns>判定結果</returns>
		Public Function Equals(ByVal objInfo As CListColumn) As Boolean
			' All six values must match, checked in this order; the first mismatch returns False.
			If Not Me.ItemNo.Equals(objInfo.ItemNo) Then
				Return False
			End If
			If Not Me.HeaderTitle.Equals(objInfo.HeaderTitle) Then
				Return False
			End If
			If Not Me.ColumnWidth.Equals(objInfo.ColumnWidth) Then
				Return False
			End If
			If Not Me.TitleAlignment.Equals(objInfo.TitleAlignment) Then
				Return False
			End If
			If Not Me.ColumnVisible.Equals(objInfo.ColumnVisible) Then
				Return False
			End If
			' ColumnHeader is compared with its own Equals, so two columns built separately with
			' identical settings can still differ here.
			If Not Me.ColumnHeader.Equals(objInfo.ColumnHeader) Then
				Return False
			End If
			Return True
		End Function

		''' <summary>
		''' カラムを追加する
		''' </summary>
		Public Sub AddColumn(ByRef objHeaderCollection As System.Windows.Forms.ListView.ColumnHeaderCollection)
			' Hidden columns are skipped, so ListView column positions can differ from ItemNo.
			If Me.myColumnVisible Then
				' A new header is created from the current fields; the stored ColumnHeader object
				' is not the one that is added.
				objHeaderCollection.Add(Me.myHeaderTitle, Me.myColumnWidth, Me.myTitleAlignment)
			End If
		End Sub
	End Class

	Public Class CListColumnCollection
		Inherits CollectionBase
		Default Public Property Item(ByVal index As Integer) As CListColumn
			Get
				Return CType(List(index), CListColumn)
			End Get
			Set(ByVal value As CListColumn)
				List(index) = value
			End Set
		End Property

		''' <summary>
		''' add
		''' </summary>
		Public Function Add(ByVal value As CListColumn) As Integer
			Return (List.Add(value))
		End Function

		''' <summary>
		''' indexof
		''' </summary>
		Public Function IndexOf(ByVal value As CListColumn) As Integer
			' The inner list matches items with Equals(Object), which this class does not
			' override, so IndexOf, Contains and Remove find an item by reference, not by the
			' field-by-field Equals.
			Return (List.IndexOf(value))
		End Function

		''' <summary>
		''' insert
		''' </summary>
		Public Sub Insert(ByVal index As Integer, ByVal value As CListColumn)
			List.Insert(index, value)
		End Sub

		''' <summary>
		''' remove
		''' </summary>
		Public Sub Remove(ByVal value As CListColumn)
			List.Remove(value)
		End Sub

		''' <summary>
		''' contains
		''' </summary>
		Public Function Contains(ByVal value As CListColumn) As Boolean
			Return (List.Contains(value))
		End Function

		''' <summary>
		''' The copy is shallow: it holds the same CListColumn instances, so an edit made through
		''' either collection shows in both.
		''' </summary>
		Public Function Copy() As CListColumnCollection
			Dim objList As New CListColumnCollection
			For i As Integer = 0 To Count - 1
				objList.Add(Item(i))
			Next
			Return objList
		End Function

		''' <summary>
		''' The check depends on order: a Nothing argument or a different count returns False, and
		''' then each position is compared with CListColumn.Equals.
		''' </summary>
		Public Function Equals(ByVal objInfo As CListColumnCollection) As Boolean
			If objInfo Is Nothing Then
				Return False
			End If
			If objInfo.Count <> Count Then
				Return False
			End If
			For i As Integer = 0 To Count - 1
				If Not objInfo(i).Equals(Item(i)) Then
					Return False
				End If
			Next
			Return True
		End Function

		''' <summary>
		''' 項目の移動
		''' </summary>
		Public Sub Move(ByVal intSelect As Integer, ByVal intTarget As Integer)
		End Sub
	End Class
End Namespace
