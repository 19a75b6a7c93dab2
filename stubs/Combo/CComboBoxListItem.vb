' Stand-in for the library DRADEVIO.bt.psa.v2.Library.Combo: the item of a bound ComboBox list, a
' value and the text shown for it (bound through ValueMember = "ValueMember" and DisplayMember =
' "DisplayMember").
Namespace DRADEVIO.bt.psa.v2.Library.Combo

    <Serializable()>
    Public Class CComboBoxListItem
        Public Property ValueMember As Object
        Public Property DisplayMember As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal _ValueMember As Object, ByVal _DisplayMember As String)
            ValueMember = _ValueMember
            DisplayMember = If(_DisplayMember, "")
        End Sub

        Public Overrides Function ToString() As String
            Return DisplayMember
        End Function
    End Class
End Namespace
