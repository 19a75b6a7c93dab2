' Stand-in for the library DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary: sets up a ListView's
' columns from column definitions and sorts it by the clicked column, as text or as numbers.
Imports System.Windows.Forms

Namespace DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary

    ''' <summary>Compares two ListView rows by one column, as numbers or as text.</summary>
    Public Class CListViewComparer
        Implements IComparer

        Public Enum EComparerMode
            STR
            NUM
            FLGSORT_STRING = STR
            FLGSORT_NUMERIC = NUM
        End Enum

        Private ReadOnly m_Modes As EComparerMode()
        Public Property Column As Integer
        Public Property Order As SortOrder = SortOrder.Ascending

        Public Sub New(ByVal modes As EComparerMode())
            m_Modes = modes
        End Sub

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim a As String = TextOf(x), b As String = TextOf(y)
            Dim mode As EComparerMode = If(m_Modes IsNot Nothing AndAlso Column < m_Modes.Length, m_Modes(Column), EComparerMode.STR)
            Dim ret As Integer
            Dim da As Double, db As Double
            If mode = EComparerMode.NUM AndAlso Double.TryParse(a, da) AndAlso Double.TryParse(b, db) Then
                ret = da.CompareTo(db)
            Else
                ret = String.Compare(a, b, StringComparison.CurrentCulture)
            End If
            Return If(Order = SortOrder.Descending, -ret, ret)
        End Function

        Private Function TextOf(ByVal row As Object) As String
            Dim item As ListViewItem = TryCast(row, ListViewItem)
            If item Is Nothing OrElse Column >= item.SubItems.Count Then Return ""
            Return item.SubItems(Column).Text
        End Function
    End Class

    Public Class CListViewColumnDefine
        Public Property Name As String
        Public Property Text As String
        Public Property Width As Integer
        Public Property Alignment As HorizontalAlignment
        Public Property ComparerMode As CListViewControl.EComparerMode

        Public Sub New(ByVal _Name As String, ByVal _Text As String, ByVal _Width As Integer, ByVal _Alignment As HorizontalAlignment, ByVal _ComparerMode As CListViewControl.EComparerMode)
            Name = _Name
            Text = _Text
            Width = _Width
            Alignment = _Alignment
            ComparerMode = _ComparerMode
        End Sub
    End Class

    Public Class CListViewColumnDefineCollection
        Inherits CollectionBase
        Default Public Property Item(ByVal index As Integer) As CListViewColumnDefine
            Get
                Return CType(List(index), CListViewColumnDefine)
            End Get
            Set(ByVal value As CListViewColumnDefine)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CListViewColumnDefine) As Integer
            Return List.Add(value)
        End Function
    End Class

    ''' <summary>Gives a ListView the defined columns and sorts it when a column header is clicked.</summary>
    Public Class CListViewControl
        Public Enum EComparerMode
            Text
            Number
            [String] = Text
        End Enum

        Public ReadOnly Property ListViewColumnDefineCollection As New CListViewColumnDefineCollection
        Private m_ListView As ListView
        Private m_Comparer As CListViewComparer

        Public Sub InitListView(ByVal listView As ListView)
            m_ListView = listView
            listView.View = View.Details
            listView.Columns.Clear()
            Dim modes As New List(Of CListViewComparer.EComparerMode)
            For Each d As CListViewColumnDefine In ListViewColumnDefineCollection
                Dim h As ColumnHeader = listView.Columns.Add(d.Name, d.Text, d.Width, d.Alignment, -1)
                modes.Add(If(d.ComparerMode = EComparerMode.Number, CListViewComparer.EComparerMode.NUM, CListViewComparer.EComparerMode.STR))
            Next
            m_Comparer = New CListViewComparer(modes.ToArray())
            RemoveHandler listView.ColumnClick, AddressOf OnColumnClick
            AddHandler listView.ColumnClick, AddressOf OnColumnClick
        End Sub

        Private Sub OnColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs)
            If m_Comparer.Column = e.Column Then
                m_Comparer.Order = If(m_Comparer.Order = SortOrder.Ascending, SortOrder.Descending, SortOrder.Ascending)
            Else
                m_Comparer.Column = e.Column
                m_Comparer.Order = SortOrder.Ascending
            End If
            m_ListView.ListViewItemSorter = m_Comparer
            m_ListView.Sort()
        End Sub
    End Class
End Namespace
