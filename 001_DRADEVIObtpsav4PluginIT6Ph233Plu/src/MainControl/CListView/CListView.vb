' Describes list-view columns and keeps an ordered set of them. Each CListColumn holds a title,
' width, alignment, visibility and item number, and builds a ColumnHeader from those values when
' it is constructed. AddColumn later adds a header to a ListView's header collection, but only for
' visible columns. CListColumnCollection is a CollectionBase wrapper typed to CListColumn, with a
' shallow copy and a position-by-position comparison. Lookups through the collection use object
' identity, while the Equals methods defined here compare values field by field.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Main

Namespace MainControl.CListView

    ''' <summary>
    ''' The properties are plain get/set pairs over the fields below; changing them later does not
    ''' update the ColumnHeader built in the constructor.
    ''' </summary>
    Public Class CListColumn
        Private myHeaderTitle As String
        Private myColumnWidth As Integer
        Private myTitleAlignment As HorizontalAlignment
        Private myColumnHeader As ColumnHeader
        Private myItemNo As Integer
        Private myColumnVisible As Boolean

        Public Property HeaderTitle() As String
            Get
                Return myHeaderTitle
            End Get
            Set(ByVal value As String)
                myHeaderTitle = value
            End Set
        End Property

        Public Property ColumnWidth() As Integer
            Get
                Return myColumnWidth
            End Get
            Set(ByVal value As Integer)
                myColumnWidth = value
            End Set
        End Property

        Public Property TitleAlignment() As HorizontalAlignment
            Get
                Return myTitleAlignment
            End Get
            Set(ByVal value As HorizontalAlignment)
                myTitleAlignment = value
            End Set
        End Property

        Public Property ColumnHeader() As ColumnHeader
            Get
                Return myColumnHeader
            End Get
            Set(ByVal value As ColumnHeader)
                myColumnHeader = value
            End Set
        End Property

        Public Property ColumnVisible() As Boolean
            Get
                Return myColumnVisible
            End Get
            Set(ByVal value As Boolean)
                myColumnVisible = value
            End Set
        End Property

        Public Property ItemNo() As Integer
            Get
                Return myItemNo
            End Get
            Set(ByVal value As Integer)
                myItemNo = value
            End Set
        End Property

        Public Sub New(ByVal intItemNo As Integer, ByVal strHeader As String, ByVal intWidth As Integer, ByVal objHorizontalAlignment As HorizontalAlignment, Optional ByVal blnColumnVisible As Boolean = True)
            Me.myItemNo = intItemNo
            Me.myHeaderTitle = strHeader
            Me.myColumnWidth = intWidth
            Me.myTitleAlignment = objHorizontalAlignment
            ' The constructor builds its own ColumnHeader from the values just stored, so a new
            ' column starts with a header that matches its title, width and alignment.
            Me.myColumnHeader = New ColumnHeader
            Me.myColumnHeader.Text = Me.myHeaderTitle
            Me.myColumnHeader.Width = Me.myColumnWidth
            Me.myColumnHeader.TextAlign = Me.myTitleAlignment
            Me.myColumnVisible = blnColumnVisible
        End Sub

        Public Function Copy() As CListColumn
            ' The constructor call creates a fresh ColumnHeader, but it is then replaced by this
            ' column's header, so the original and the copy share one ColumnHeader object.
            Dim objColumn As New CListColumn(Me.ItemNo, Me.HeaderTitle, Me.ColumnWidth, Me.TitleAlignment)

            ' Visibility is set separately because the constructor call above leaves it at its
            ' default of True.
            objColumn.ColumnVisible = Me.ColumnVisible
            objColumn.ColumnHeader = Me.ColumnHeader

            Return objColumn

        End Function

        ''' <summary>
        ''' Compares field by field and returns at the first mismatch; objInfo and this column's
        ''' HeaderTitle must not be Nothing, since both are dereferenced. ColumnHeader is compared
        ''' through its own Equals, so a column and its Copy, which share a header, pass that check.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CListColumn) As Boolean
            If Not Me.ItemNo.Equals(objInfo.ItemNo) Then Return False
            If Not Me.HeaderTitle.Equals(objInfo.HeaderTitle) Then Return False
            If Not Me.ColumnWidth.Equals(objInfo.ColumnWidth) Then Return False
            If Not Me.TitleAlignment.Equals(objInfo.TitleAlignment) Then Return False
            If Not Me.ColumnVisible.Equals(objInfo.ColumnVisible) Then Return False
            If Not Me.ColumnHeader.Equals(objInfo.ColumnHeader) Then Return False
            Return True
        End Function

        ''' <summary>
        ''' Adds a new header built from the stored title, width and alignment rather than the
        ''' ColumnHeader held here; hidden columns add nothing.
        ''' </summary>
        Public Sub AddColumn(ByRef objHeaderCollection As ListView.ColumnHeaderCollection)
            If myColumnVisible Then
                objHeaderCollection.Add(myHeaderTitle, myColumnWidth, myTitleAlignment)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Items are kept in the base class's internal list in insertion order, and indexes follow that
    ''' order.
    ''' </summary>
    Public Class CListColumnCollection
        Inherits CollectionBase

        ''' <summary>
        ''' Collectionのコンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Item属性（Collection自身のプロパティ)
        ''' </summary>
        ''' <param name="index">取り出すインデックス</param>
        ''' <value>プロパティに設定するCListColumnオブジェクト</value>
        ''' <returns>プロパティとして取り出されたCListColumnオブジェクト</returns>
        ''' <remarks></remarks>
        Public Default Property Item(ByVal index As Integer) As CListColumn
            Get
                ' An index outside 0 to Count - 1 raises ArgumentOutOfRangeException from the
                ' underlying list.
                Return CType(Me.List.Item(index), CListColumn)
            End Get
            Set(ByVal value As CListColumn)
                Me.List.Item(index) = value
            End Set
        End Property

        ''' <summary>
        ''' 要素の追加
        ''' </summary>
        ''' <param name="value">追加するCListColumn</param>
        ''' <returns>追加した結果のインデックス</returns>
        ''' <remarks></remarks>
        Public Function Add(ByVal value As CListColumn) As Integer
            Return Me.List.Add(value)
        End Function

        ''' <summary>
        ''' インデックスの検索
        ''' </summary>
        ''' <param name="value">検索する要素</param>
        ''' <returns>検索した結果のインデックス</returns>
        ''' <remarks></remarks>
        Public Function IndexOf(ByVal value As CListColumn) As Integer
            ' IndexOf, Contains and Remove go through the non-generic list, which calls
            ' Object.Equals. CListColumn only adds an overload that takes a CListColumn, so these
            ' methods match by reference, not by the field comparison.
            Return Me.List.IndexOf(value)
        End Function

        ''' <summary>
        ''' インデックス指定要素の挿入
        ''' </summary>
        ''' <param name="index">挿入するインデックス</param>
        ''' <param name="value">挿入するCListColumn</param>
        ''' <remarks></remarks>
        Public Sub Insert(ByVal index As Integer, ByVal value As CListColumn)
            Me.List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' インデックス指定要素の削除
        ''' </summary>
        ''' <param name="value">削除するCListColumn</param>
        ''' <remarks></remarks>
        Public Sub Remove(ByVal value As CListColumn)
            ' Removing an item that is not in the collection raises ArgumentException from
            ' CollectionBase.
            Me.List.Remove(value)
        End Sub

        ''' <summary>
        ''' 要素の存在チェック
        ''' </summary>
        ''' <param name="value">チェックするCListColumn</param>
        ''' <returns>存在結果</returns>
        ''' <remarks></remarks>
        Public Function Contains(ByVal value As CListColumn) As Boolean
            Return Me.List.Contains(value)
        End Function

        Public Function Copy() As CListColumnCollection
            Dim objInfo As New CListColumnCollection
            ' Shallow copy: the new collection holds the same CListColumn objects, so editing an
            ' item through either collection shows in both.
            For i As Integer = 0 To Me.Count - 1
                objInfo.Add(Me.Item(i))
            Next
            Return objInfo
        End Function

        Public Function Equals(ByVal objInfo As CListColumnCollection) As Boolean
            If objInfo Is Nothing Then Return False
            ' Order matters: the same columns in a different order make the collections unequal.
            If objInfo.Count <> Me.Count Then Return False

            For i As Integer = 0 To Me.Count - 1
                ' Uses the CListColumn overload of Equals on each pair at the same index and stops
                ' at the first difference.
                If Not objInfo.Item(i).Equals(Me.Item(i)) Then Return False
            Next
            Return True
        End Function

        Public Sub Move(ByVal intSelect As Integer, ByVal intTarget As Integer)
        End Sub

    End Class
End Namespace
