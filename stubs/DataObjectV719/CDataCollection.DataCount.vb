' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719:
' the number of items a list holds, as the main window reads it from a list on the host's clipboard.
Namespace DRADEVIO.bt.psa.v4.DataObjectV719

    Partial Public MustInherit Class CDataCollection

        Public ReadOnly Property DataCount As Integer
            Get
                Return Count
            End Get
        End Property
    End Class
End Namespace
