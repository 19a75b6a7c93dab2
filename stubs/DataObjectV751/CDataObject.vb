' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751: the common base of
' its data holders and collections. Copy is a deep copy of the whole object graph; Equals compares
' every value (collections item by item); the edit flags below an object
' tell whether it was changed or holds an error; ResetValues puts an entry back to its defaults. A data
' object's values are its public fields and its read/write properties (ValueMembers).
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

        ' Names of the members that number an entry: they stay when the entry is reset.
        Private Shared ReadOnly NumberNames As String() = {"Index", "No", "AbbrNo", "GroupAbbrNo", "KeyNo", "ContentNo", "SubjectNo", "BoxID", "TrackID", "AuthNo"}

        ''' <summary>Every value back to a new object's default, except the entry's number and its edit
        ''' flag: the plugin marks an entry (e.g. Delete) and then clears its values with SetDefault(False).</summary>
        Protected Sub ResetValues(ByVal keepEditFlag As Boolean)
            Dim fresh As Object = Activator.CreateInstance(Me.GetType())
            For Each p As MemberInfo In CDataObjectUtil.ValueMembers(Me.GetType())
                If Array.IndexOf(NumberNames, p.Name) >= 0 Then Continue For
                If p.Name = "EditFlag" Then Continue For
                CDataObjectUtil.SetValueOf(p, Me, CDataObjectUtil.ValueOf(p, fresh))
            Next
        End Sub

        ''' <summary>Two entry numbers are the same when they are equal as text or as numbers.</summary>
        Protected Shared Function SameNumber(ByVal a As String, ByVal b As String) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            Dim x, y As Long
            If Long.TryParse(a.Trim(), x) AndAlso Long.TryParse(b.Trim(), y) Then Return x = y
            Return String.Equals(a.Trim(), b.Trim(), StringComparison.Ordinal)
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
        ''' <summary>The values of a data object type: its public fields, then its read/write properties
        ''' (the members with a body of their own, and the few the plugins call as "X()"); no indexers.</summary>
        Public Shared Function ValueMembers(ByVal t As Type) As MemberInfo()
            Dim ret As MemberInfo() = Nothing
            SyncLock MembersOf
                If Not MembersOf.TryGetValue(t, ret) Then
                    Dim props As IEnumerable(Of MemberInfo) = t.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(p) p.CanRead AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0)
                    ret = t.GetFields(BindingFlags.Public Or BindingFlags.Instance).Cast(Of MemberInfo)().Concat(props).ToArray()
                    MembersOf(t) = ret
                End If
            End SyncLock
            Return ret
        End Function

        Private Shared ReadOnly MembersOf As New Dictionary(Of Type, MemberInfo())

        ''' <summary>True when a flag kept as text reads "true" (in any letter case).</summary>
        Public Shared Function IsTrue(ByVal text As String) As Boolean
            Return String.Equals(text, "true", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>The public field of that name, else the property of that name (Nothing when neither is there).</summary>
        Public Shared Function ValueMember(ByVal t As Type, ByVal name As String) As MemberInfo
            Return If(CType(t.GetField(name), MemberInfo), t.GetProperty(name))
        End Function

        Public Shared Function ValueOf(ByVal m As MemberInfo, ByVal item As Object) As Object
            If TypeOf m Is FieldInfo Then Return CType(m, FieldInfo).GetValue(item)
            Return CType(m, PropertyInfo).GetValue(item, Nothing)
        End Function

        Public Shared Sub SetValueOf(ByVal m As MemberInfo, ByVal item As Object, ByVal value As Object)
            If TypeOf m Is FieldInfo Then CType(m, FieldInfo).SetValue(item, value) Else CType(m, PropertyInfo).SetValue(item, value, Nothing)
        End Sub

        Public Shared Function TypeOfValue(ByVal m As MemberInfo) As Type
            Return If(TypeOf m Is FieldInfo, CType(m, FieldInfo).FieldType, CType(m, PropertyInfo).PropertyType)
        End Function

        ''' <summary>
        ''' The values of a data object as a tree of framework types only (Hashtable of member name
        ''' to value, ArrayList for a collection, enum values by name), so that data kept in a file
        ''' reads back into these classes even after members were added or retyped.
        ''' </summary>
        Public Shared Function ToValues(ByVal o As Object) As Object
            If o Is Nothing Then Return Nothing
            If o.GetType().IsEnum Then Return o.ToString()
            If TypeOf o Is CDataCollection Then
                Dim list As New ArrayList
                For Each x As Object In CType(o, IEnumerable)
                    list.Add(ToValues(x))
                Next
                Return list
            End If
            If Not (TypeOf o Is CDataObject) Then Return o
            Dim h As New Hashtable
            For Each p As MemberInfo In ValueMembers(o.GetType())
                h(p.Name) = ToValues(ValueOf(p, o))
            Next
            Return h
        End Function

        ''' <summary>A data object of type t made from a tree written by ToValues; members the tree
        ''' lacks keep their defaults, values that no longer fit are left at the default.</summary>
        Public Shared Function FromValues(ByVal v As Object, ByVal t As Type) As Object
            If v Is Nothing Then Return Nothing
            If GetType(CDataCollection).IsAssignableFrom(t) Then
                Dim c As IList = CType(Activator.CreateInstance(t), IList)
                Dim itemType As Type = t.GetProperty("Item", New Type() {GetType(Integer)}).PropertyType
                If TypeOf v Is ArrayList Then
                    For Each x As Object In CType(v, ArrayList)
                        c.Add(FromValues(x, itemType))
                    Next
                End If
                Return c
            End If
            If GetType(CDataObject).IsAssignableFrom(t) Then
                Dim o As Object = Activator.CreateInstance(t)
                Dim h As Hashtable = TryCast(v, Hashtable)
                If h Is Nothing Then Return o
                For Each p As MemberInfo In ValueMembers(t)
                    If Not h.ContainsKey(p.Name) Then Continue For
                    SetValueOf(p, o, FromValues(h(p.Name), TypeOfValue(p)))
                Next
                Return o
            End If
            Try
                If t.IsEnum Then Return [Enum].Parse(t, v.ToString(), True)
                If t.IsInstanceOfType(v) Then Return v
                Return Convert.ChangeType(v, t, Globalization.CultureInfo.InvariantCulture)
            Catch ex As ArgumentException
                Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
            Catch ex As FormatException
                Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
            Catch ex As InvalidCastException
                Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
            End Try
        End Function

        ' Edit flags that say an item was left as the device has it (UPDATE: how a local file marks every
        ' item it holds, so that all of it is written again; not an edit of the user's).
        Private Shared ReadOnly UnchangedFlags As String() = {"UPDATE", "NONE", "NOEDIT", "NO_EDIT", "NOCHANGE", "NOTHING", "NOENTRY", "ENONE", "ENOENTRY",
            "EQUALITY", "SAME", "SAME_VIEW", "SAME_NOTVIEW", "NOEDITDEFAULT", "ENTRY", "EXIST", "EMPTY", "NEEDINITIALIZE", "NEEDMATCHING", "UNDO", "NULL", "AT_NONE", "AIM",
            "NOT_VIEW", "ALREADY", "NOEXIST", "REFERENCE", "NOADD"}

        Private Shared Function IsErrorFlag(ByVal name As String) As Boolean
            Return name.Contains("ERROR") OrElse name = "INVALIDUPDATE" OrElse name = "STRINGDUPLICATION"
        End Function

        ''' <summary>The names (upper case) of the edit flags of an object and of everything below it.</summary>
        Public Shared Function FlagsBelow(ByVal o As Object) As List(Of String)
            Dim result As New List(Of String)
            CollectFlags(o, result)
            Return result
        End Function

        Private Shared Sub CollectFlags(ByVal o As Object, ByVal result As List(Of String))
            If o Is Nothing Then Return
            If TypeOf o Is CDataCollection Then
                For Each x As Object In CType(o, IEnumerable)
                    CollectFlags(x, result)
                Next
                Return
            End If
            If Not (TypeOf o Is CDataObject) Then Return
            For Each p As MemberInfo In ValueMembers(o.GetType())
                Dim v As Object = ValueOf(p, o)
                If v Is Nothing Then Continue For
                If TypeOfValue(p).IsEnum AndAlso p.Name.EndsWith("EditFlag") Then
                    Dim states As Device.Common.CEnumDefine.EEditFlag() = SlotStates(o.GetType())
                    If states IsNot Nothing AndAlso Not IsErrorFlag(v.ToString().ToUpperInvariant()) Then v = If(Array.IndexOf(states, v) >= 0 AndAlso Not IsDeletedSlot(o, states), "NONE", "EDIT")
                    result.Add(v.ToString().ToUpperInvariant())
                ElseIf TypeOf v Is CDataObject OrElse TypeOf v Is CDataCollection Then
                    CollectFlags(v, result)
                End If
            Next
        End Sub

        ''' <summary>The states of a slot whose screen names its states its own way: free, registered, then any
        ''' other name its screen gives an unchanged slot (the authentication servers, the server groups and
        ''' servers of the IC card and simple authentication, the scan titles and texts, as their screens' edit
        ''' and delete rules read them); any other flag on such a slot is an edit (the title screen's changed
        ''' NoEdit, the text screen's changed NoChange, the server screen's changed Edit). Nothing for other types.</summary>
        Public Shared Function SlotStates(ByVal t As Type) As Device.Common.CEnumDefine.EEditFlag()
            If t Is GetType(Device.UserAuth.Parameter.CAuthenticationServerInfo) Then Return {Device.Common.CEnumDefine.EEditFlag.NoEntry, Device.Common.CEnumDefine.EEditFlag.Delete, Device.Common.CEnumDefine.EEditFlag.NoEdit}
            If t Is GetType(Device.AdminSetting.Permanent.Parameter.CSubjectSetting) Then Return {Device.Common.CEnumDefine.EEditFlag.UnDo, Device.Common.CEnumDefine.EEditFlag.Modify}
            If t Is GetType(Device.AdminSetting.Permanent.Parameter.CContentSetting) Then Return {Device.Common.CEnumDefine.EEditFlag.NoEntry, Device.Common.CEnumDefine.EEditFlag.Modified}
            If t Is GetType(Device.UserAuth.Parameter.CIccServerGroupInfo) Then Return {Device.Common.CEnumDefine.EEditFlag.Delete, Device.Common.CEnumDefine.EEditFlag.Edited}
            If t Is GetType(Device.UserAuth.Parameter.CIccServerGroupServerInfo) Then Return {Device.Common.CEnumDefine.EEditFlag.NoEntry, Device.Common.CEnumDefine.EEditFlag.None}
            If t Is GetType(Device.UserAuth.Parameter.CSimpleServerGroupInfo) Then Return {Device.Common.CEnumDefine.EEditFlag.RECOVER_DELETE, Device.Common.CEnumDefine.EEditFlag.RECOVER_VIEW}
            If t Is GetType(Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) Then Return {Device.Common.CEnumDefine.EEditFlag.DELETE_EDIT_EXIST, Device.Common.CEnumDefine.EEditFlag.EDIT_ENTRY}
            Return Nothing
        End Function

        ''' <summary>A slot in its registered state that no longer holds an entry (IsEntryInfo False): the
        ''' server screen deletes a registered server by clearing it and leaving its flag.</summary>
        Public Shared Function IsDeletedSlot(ByVal o As Object, ByVal states As Device.Common.CEnumDefine.EEditFlag()) As Boolean
            Dim entry As MemberInfo = ValueMember(o.GetType(), "IsEntryInfo")
            Dim flag As MemberInfo = ValueMember(o.GetType(), "EditFlag")
            Return entry IsNot Nothing AndAlso flag IsNot Nothing AndAlso states(1).Equals(ValueOf(flag, o)) AndAlso Not CBool(ValueOf(entry, o))
        End Function

        Public Shared Function IsEditedBelow(ByVal o As Object) As Boolean
            Return FlagsBelow(o).Any(Function(f) Array.IndexOf(UnchangedFlags, f) < 0)
        End Function

        Public Shared Function IsErrorBelow(ByVal o As Object) As Boolean
            Return FlagsBelow(o).Any(Function(f) IsErrorFlag(f))
        End Function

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
            For Each p As MemberInfo In ValueMembers(a.GetType())
                If p.DeclaringType Is GetType(CollectionBase) Then Continue For
                If Not ValueEquals(ValueOf(p, a), ValueOf(p, b)) Then Return False
            Next
            Return True
        End Function
    End Class
End Namespace
