' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV719: the conversion they all
' share. A value of one data-object version becomes the other version's object of the same name:
' every value (public field or read/write property) the target has and the source has under the same name is copied, objects
' member by member, collections item by item (an item becomes the target version's type of the
' same name), enums by member name, plain values converted; what the target lacks is dropped and
' what the source lacks keeps the target's default.
Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace DRADEVIO.bt.psa.v4.DataConvertV719
    Public NotInheritable Class CSameNameCopy

        ''' <summary>A new object of targetType holding source's values.</summary>
        Public Shared Function Convert(ByVal source As Object, ByVal targetType As Type) As Object
            If source Is Nothing Then Return Nothing
            If IsPlain(targetType) Then Return ConvertPlain(source, targetType)
            If targetType.IsArray Then
                Dim items As Array = TryCast(source, Array)
                If items Is Nothing Then Return Nothing
                Dim ret As Array = Array.CreateInstance(targetType.GetElementType(), items.Length)
                For i As Integer = 0 To items.Length - 1
                    ret.SetValue(Convert(items.GetValue(i), targetType.GetElementType()), i)
                Next
                Return ret
            End If
            If targetType.IsAbstract OrElse targetType.IsInterface OrElse targetType.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
            Return CopyInto(source, Activator.CreateInstance(targetType))
        End Function

        ''' <summary>Copies source's values into target (an object of the other version) and returns target.</summary>
        Public Shared Function CopyInto(ByVal source As Object, ByVal target As Object) As Object
            If source Is Nothing OrElse target Is Nothing Then Return target
            If TypeOf target Is IList AndAlso TypeOf source Is IEnumerable Then
                Dim list As IList = CType(target, IList)
                list.Clear()
                For Each item As Object In CType(source, IEnumerable)
                    Dim t As Type = ItemTypeOf(target.GetType(), item)
                    If t Is Nothing Then Continue For
                    list.Add(Convert(item, t))
                Next
            End If
            Dim sourceType As Type = source.GetType()
            For Each p As MemberInfo In CDataObjectUtil.ValueMembers(target.GetType())
                If p.DeclaringType Is GetType(CollectionBase) Then Continue For
                Dim sp As MemberInfo = CDataObjectUtil.ValueMember(sourceType, p.Name)
                If sp Is Nothing OrElse (TypeOf sp Is PropertyInfo AndAlso (Not CType(sp, PropertyInfo).CanRead OrElse CType(sp, PropertyInfo).GetIndexParameters().Length > 0)) Then Continue For
                CDataObjectUtil.SetValueOf(p, target, Convert(CDataObjectUtil.ValueOf(sp, source), CDataObjectUtil.TypeOfValue(p)))
            Next
            Return target
        End Function

        Private Shared Function IsPlain(ByVal t As Type) As Boolean
            Return t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(DateTime) OrElse t Is GetType(Object) OrElse
                (t.IsGenericType AndAlso t.GetGenericTypeDefinition() Is GetType(Nullable(Of )))
        End Function

        Private Shared Function ConvertPlain(ByVal source As Object, ByVal t As Type) As Object
            If t Is GetType(Object) OrElse t.IsInstanceOfType(source) Then Return source
            If t.IsGenericType Then t = Nullable.GetUnderlyingType(t)
            Try
                If t.IsEnum Then
                    ' a value the source enum knows under several names (ToString gives one of them, which one
                    ' shifts as names are added) goes by the first of them the target knows, ToString's first
                    Dim names As New List(Of String) From {source.ToString()}
                    If source.GetType().IsEnum Then names.AddRange([Enum].GetNames(source.GetType()).Where(Function(x) [Enum].Parse(source.GetType(), x).Equals(source)))
                    For Each name As String In names
                        For Each n As String In [Enum].GetNames(t)
                            If String.Equals(n, name, StringComparison.OrdinalIgnoreCase) Then Return [Enum].Parse(t, n)
                        Next
                    Next
                    If source.GetType().IsEnum OrElse TypeOf source Is String Then Return Activator.CreateInstance(t)
                    Return [Enum].ToObject(t, source)
                End If
                If t Is GetType(String) Then Return source.ToString()
                If TypeOf source Is String AndAlso String.IsNullOrEmpty(CStr(source)) Then Return Activator.CreateInstance(t)
                Return System.Convert.ChangeType(source, t, Globalization.CultureInfo.InvariantCulture)
            Catch ex As FormatException
                Return Activator.CreateInstance(t)
            Catch ex As InvalidCastException
                Return Activator.CreateInstance(t)
            Catch ex As OverflowException
                Return Activator.CreateInstance(t)
            End Try
        End Function

        ''' <summary>The target collection's item type: its indexer's type, or (for a collection of
        ''' Object) the target version's type of the same name as the source item.</summary>
        Private Shared Function ItemTypeOf(ByVal collectionType As Type, ByVal item As Object) As Type
            If item Is Nothing Then Return Nothing
            Dim indexer As PropertyInfo = collectionType.GetProperties().FirstOrDefault(Function(x) x.GetIndexParameters().Length = 1 AndAlso x.GetIndexParameters()(0).ParameterType Is GetType(Integer))
            If indexer IsNot Nothing AndAlso indexer.PropertyType IsNot GetType(Object) Then Return indexer.PropertyType
            Return SameNameType(item.GetType(), collectionType)
        End Function

        ''' <summary>The type named like sourceType under the version root of a type of the target version.</summary>
        Public Shared Function SameNameType(ByVal sourceType As Type, ByVal targetVersionType As Type) As Type
            Dim sRoot As String = RootOf(sourceType.FullName)
            Dim tRoot As String = RootOf(targetVersionType.FullName)
            If sRoot Is Nothing OrElse tRoot Is Nothing Then Return sourceType
            Dim name As String = tRoot & sourceType.FullName.Substring(sRoot.Length)
            Return targetVersionType.Assembly.GetType(name, False)
        End Function

        ' "DRADEVIO.bt.psa.v4.DataObjectV719" of "DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceData"
        Private Shared Function RootOf(ByVal fullName As String) As String
            Dim parts As String() = fullName.Split("."c)
            For i As Integer = 0 To parts.Length - 1
                If parts(i).StartsWith("DataObject", StringComparison.Ordinal) Then Return String.Join(".", parts, 0, i + 1)
            Next
            Return Nothing
        End Function
    End Class
End Namespace
