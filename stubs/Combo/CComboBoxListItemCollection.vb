' Stand-in for DRADEVIO.bt.psa.v2.Library.Combo (host's combo box helpers): the list of combo items
' plugin 001 binds to a combo box as its DataSource.
Namespace DRADEVIO.bt.psa.v2.Library.Combo
    Public Class CComboBoxListItemCollection
        Inherits System.Collections.CollectionBase

        Default Public Property Item(ByVal index As Integer) As CComboBoxListItem
            Get
                Return CType(List(index), CComboBoxListItem)
            End Get
            Set(ByVal value As CComboBoxListItem)
                List(index) = value
            End Set
        End Property

        Public Function Add(ByVal value As CComboBoxListItem) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace
