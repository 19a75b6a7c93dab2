' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751: the common base of
' its data holders and collections. Copy is a deep copy of the whole object graph; Equals compares
' the values of every public property (collections item by item).
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v4.DataObjectV751

    <Serializable()>
    Public MustInherit Class CDataObject

        Protected Shared Function DeepCopy(ByVal source As Object) As Object
            Return CDataObjectUtil.DeepCopy(source)
        End Function

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Return CDataObjectUtil.ValueEquals(Me, obj)
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return Me.GetType().GetHashCode()
        End Function
    End Class

    <Serializable()>
    Public MustInherit Class CDataCollection
        Inherits CollectionBase

        Protected Shared Function DeepCopy(ByVal source As Object) As Object
            Return CDataObjectUtil.DeepCopy(source)
        End Function

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Return CDataObjectUtil.ValueEquals(Me, obj)
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return Me.GetType().GetHashCode()
        End Function
    End Class

    Public NotInheritable Class CDataObjectUtil
        Public Shared Function DeepCopy(ByVal source As Object) As Object
            If source Is Nothing Then Return Nothing
            Using ms As New MemoryStream
                Dim bf As New BinaryFormatter
                bf.Serialize(ms, source)
                ms.Position = 0
                Return bf.Deserialize(ms)
            End Using
        End Function

        Public Shared Function ValueEquals(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If Object.ReferenceEquals(a, b) Then Return True
            If a.GetType() IsNot b.GetType() Then Return False
            If TypeOf a Is String OrElse a.GetType().IsPrimitive OrElse a.GetType().IsEnum OrElse TypeOf a Is Decimal OrElse TypeOf a Is DateTime Then
                Return a.Equals(b)
            End If
            If TypeOf a Is IEnumerable Then
                Dim ea As IEnumerator = CType(a, IEnumerable).GetEnumerator()
                Dim eb As IEnumerator = CType(b, IEnumerable).GetEnumerator()
                While True
                    Dim ha As Boolean = ea.MoveNext()
                    Dim hb As Boolean = eb.MoveNext()
                    If ha <> hb Then Return False
                    If Not ha Then Exit While
                    If Not ValueEquals(ea.Current, eb.Current) Then Return False
                End While
                If Not (TypeOf a Is CDataCollection) Then Return True
            End If
            If Not (TypeOf a Is CDataObject OrElse TypeOf a Is CDataCollection) Then Return a.Equals(b)
            For Each p As PropertyInfo In a.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If p.GetIndexParameters().Length > 0 OrElse Not p.CanRead Then Continue For
                If p.DeclaringType Is GetType(CollectionBase) Then Continue For
                If Not ValueEquals(p.GetValue(a, Nothing), p.GetValue(b, Nothing)) Then Return False
            Next
            Return True
        End Function
    End Class
End Namespace
