' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719: the common base of
' its data holders and collections. Copy is a deep copy of the whole object graph; Equals compares
' every value but the EditFlag (collections item by item); the edit and error questions
' the screens ask of an item or a list are answered from the items' EditFlags. A data object's values are
' its public fields and its read/write properties (ValueMembers).
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v4.DataObjectV719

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

        ''' <summary>True when this item or anything under it carries an EditFlag of an edit.</summary>
        Public Overridable Function IsEdited() As Boolean
            Return CDataObjectUtil.AnyFlag(Me, CDataObjectUtil.EditedFlags)
        End Function

        ''' <summary>True when this item or anything under it carries an EditFlag of an error.</summary>
        Public Overridable Function IsError() As Boolean
            Return CDataObjectUtil.AnyFlag(Me, CDataObjectUtil.ErrorFlags)
        End Function

        Public Overridable Function IsModified() As Boolean
            Return IsEdited()
        End Function

        ''' <summary>True when this item's own EditFlag marks it deleted.</summary>
        Public Overridable Function IsDeleted() As Boolean
            Return CDataObjectUtil.HasFlag(Me, CDataObjectUtil.DeletedFlags)
        End Function

        ''' <summary>Puts every value back to a new item's value; the item's number (Index, No ...) stays.</summary>
        Public Overridable Sub SetDefault()
            CDataObjectUtil.ResetToDefault(Me)
        End Sub

        ''' <summary>As SetDefault(); on an A4 model the paper sizes under the item take their A4 defaults.</summary>
        Public Overridable Sub SetDefault(ByVal isA4Device As Boolean)
            CDataObjectUtil.ResetToDefault(Me)
            If isA4Device Then CDataObjectUtil.CallOnAll(Me, "SetDefaultForA4")
        End Sub

        Public Overridable Sub ClearData()
            CDataObjectUtil.ResetToDefault(Me)
        End Sub

        ''' <summary>True when every value equals a new item's value (number and EditFlag aside).</summary>
        Public Overridable Function IsDefault() As Boolean
            Return CDataObjectUtil.IsDefaultValue(Me)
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

        Public Overridable Function IsEdited() As Boolean
            Return CDataObjectUtil.AnyFlag(Me, CDataObjectUtil.EditedFlags)
        End Function

        Public Overridable Function IsError() As Boolean
            Return CDataObjectUtil.AnyFlag(Me, CDataObjectUtil.ErrorFlags)
        End Function

        ''' <summary>Key under which this kind of list is handed between plugins (clipboard).</summary>
        Public ReadOnly Property VersionKey As String
            Get
                Return Me.GetType().FullName
            End Get
        End Property

        ''' <summary>Number of registered entries (IsEntry, or not deleted when the item has no IsEntry).</summary>
        Public Function GetEntryCount() As Integer
            Dim n As Integer = 0
            For Each x As Object In List
                If CDataObjectUtil.IsEntryItem(x) Then n += 1
            Next
            Return n
        End Function

        ''' <summary>Number of entries whose EditFlag marks an error.</summary>
        Public ReadOnly Property ItemFailedCount As Integer
            Get
                Dim n As Integer = 0
                For Each x As Object In List
                    If CDataObjectUtil.HasFlag(x, CDataObjectUtil.ErrorFlags) Then n += 1
                Next
                Return n
            End Get
        End Property

        ''' <summary>The first entry whose member of that name has that value (compared as text), or Nothing.</summary>
        Protected Function FindBy(ByVal propertyName As String, ByVal value As Object) As Object
            For Each x As Object In List
                If CDataObjectUtil.TextOf(x, propertyName).Equals(Convert.ToString(value), StringComparison.OrdinalIgnoreCase) Then Return x
            Next
            Return Nothing
        End Function

        ''' <summary>Like FindBy, but a new entry with that value is added when there is none.</summary>
        Protected Function FindOrAdd(ByVal itemType As Type, ByVal propertyName As String, ByVal value As Object) As Object
            Dim x As Object = FindBy(propertyName, value)
            If x Is Nothing Then
                x = Activator.CreateInstance(itemType)
                Dim p As MemberInfo = CDataObjectUtil.ValueMember(itemType, propertyName)
                If p IsNot Nothing Then CDataObjectUtil.SetValueOf(p, x, Convert.ChangeType(value, CDataObjectUtil.TypeOfValue(p)))
                List.Add(x)
            End If
            Return x
        End Function
    End Class

    Public NotInheritable Class CDataObjectUtil
        Public Shared ReadOnly UnchangedFlags As String() = {"NORMAL", "OK", "NONE", "NONE_", "NOCHANGE", "NOEDIT", "NO_TYPE", "MATCHING", "READONLY", "NOEDITED"}
        Public Shared ReadOnly DeletedFlags As String() = {"DELETE", "DEL", "EEDITFLAGDELETE", "COMMON_DELETE", "EXISTDATADELETED", "NEWENTRYDELETED", "NEWENTRYEDITDELETED", "EXISTDATAEDITDELETED", "DELETED", "REMOVE", "DELETEDATA"}
        Public Shared ReadOnly ErrorFlags As String() = {"ERROR", "NG", "VALIDATIONERROR", "ERRORSETTING", "PREVIOUSLYERROR", "INVALIDITY", "ENTRYERROR", "ERROROBJECT", "ERRORDATA", "ERRORDATAWITHBOXOVER", "ERROR_ILLEGAL_CARTYPE", "ERR", "MULTIERROR"}
        Public Shared ReadOnly EditedFlags As String() = {"ADD", "INSERT", "CHANGE", "DELETE", "EDIT", "BASE", "MODIFY", "UPDATE", "EEDITFLAGDELETE", "EEDITFLAGMODIFY", "EDITED", "DEL", "CREATED", "COMMON_DELETE", "DELETE_ADD", "EDITWITHLIMIT", "EDITWITHCOUNTER", "EDITWITHLIMITANDCOUNTER", "EXISTDATAEDITED", "EXISTDATADELETED", "EXISTDATAEDITDELETED", "OVERWRITE", "EEDITFLAGOVERWRITE_NEW", "EEDITFLAGOVERWRITE_MODIFY", "ENTRY", "DELETED", "ADDDATA", "UPDATEDATA", "DELETEDATA", "OFF", "E", "R", "D", "APPLY", "DEFAULTAPPLY", "DEFAULTEDIT", "REENTRY"}
        Private Shared ReadOnly KeyNames As String() = {"Index", "No", "AbbrNo", "GroupAbbrNo", "KeyNo", "Number", "ID", "Id", "BoxID", "AuthNo", "TrackID", "PageNo", "Week", "Priority", "AccessType", "Type", "SubjectNo", "ContentNo"}

        ''' <summary>
        ''' Flags of a fixed slot (address book entry, group, program key) that holds an entry, and
        ''' of one that holds an entry in error; each list's screens name them in their own words.
        ''' </summary>
        Public Shared ReadOnly AbbrEntryFlags As String() = {"ENTRY", "EDITED", "REGISTERED", "EXIST", "MODIFY"}
        Public Shared ReadOnly AbbrErrorFlags As String() = {"ENTRYERROR", "EF_IMPORTED"}
        Public Shared ReadOnly GroupEntryFlags As String() = {"EXIST", "ADD", "INSERT", "MODIFY", "EDIT", "UPDATE", "ENTRY", "EDITED", "REGISTERED"}
        Public Shared ReadOnly GroupErrorFlags As String() = {"ERRORLOADDATA", "ERROREDIT", "ENTRYERROR"}
        Public Shared ReadOnly ProgramKeyEntryFlags As String() = {"NORMAL", "OK", "ADD", "EDIT", "EEDITFLAGOVERWRITE_NEW", "EEDITFLAGOVERWRITE_MODIFY"}
        Public Shared ReadOnly ProgramKeyErrorFlags As String() = {"ERR", "IMPORT"}

        ''' <summary>The Integer a number kept as text stands for (0 for a blank or unreadable text).</summary>
        Public Shared Function NumberOf(ByVal text As String) As Integer
            Dim v As Integer
            Integer.TryParse(text, v)
            Return v
        End Function

        ''' <summary>True when a flag kept as text reads "true" (in any letter case).</summary>
        Public Shared Function IsTrue(ByVal text As String) As Boolean
            Return String.Equals(text, "true", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Shared Function IsListEntry(ByVal item As Object) As Boolean
            Return Not HasFlag(item, DeletedFlags) AndAlso Not HasFlag(item, ErrorFlags)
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

        Public Shared Function TextOf(ByVal item As Object, ByVal propertyName As String) As String
            If item Is Nothing Then Return ""
            Dim p As MemberInfo = ValueMember(item.GetType(), propertyName)
            If p Is Nothing OrElse (TypeOf p Is PropertyInfo AndAlso CType(p, PropertyInfo).GetIndexParameters().Length > 0) Then Return ""
            Return Convert.ToString(ValueOf(p, item))
        End Function

        Public Shared Function FlagOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            Dim p As MemberInfo = ValueMember(item.GetType(), "EditFlag")
            If p Is Nothing Then Return Nothing
            Return Convert.ToString(ValueOf(p, item)).ToUpperInvariant()
        End Function

        Public Shared Function HasFlag(ByVal item As Object, ByVal flags As String()) As Boolean
            Dim f As String = FlagOf(item)
            If f Is Nothing Then Return False
            If Array.IndexOf(flags, f) >= 0 Then Return True
            ' A flag known under several names (one value) has each of them.
            Dim p As MemberInfo = ValueMember(item.GetType(), "EditFlag")
            If Not TypeOfValue(p).IsEnum Then Return False
            Return IsNamed(CType(ValueOf(p, item), [Enum]), flags)
        End Function

        ''' <summary>True when any name of an enum flag is one of the given names (ToString gives only one of a value's
        ''' names, and which one changes as aliases are added).</summary>
        Public Shared Function IsNamed(ByVal flag As [Enum], ByVal flags As String()) As Boolean
            For Each name As String In NamesOf(flag.GetType(), flag)
                If Array.IndexOf(flags, name) >= 0 Then Return True
            Next
            Return False
        End Function

        Private Shared ReadOnly FlagNames As New Dictionary(Of Type, Dictionary(Of Long, List(Of String)))

        ''' <summary>All names (upper case) an enum value goes by.</summary>
        Private Shared Function NamesOf(ByVal enumType As Type, ByVal value As Object) As List(Of String)
            Dim byValue As Dictionary(Of Long, List(Of String)) = Nothing
            SyncLock FlagNames
                If Not FlagNames.TryGetValue(enumType, byValue) Then
                    byValue = New Dictionary(Of Long, List(Of String))
                    For Each name As String In [Enum].GetNames(enumType)
                        Dim v As Long = Convert.ToInt64([Enum].Parse(enumType, name))
                        If Not byValue.ContainsKey(v) Then byValue(v) = New List(Of String)
                        byValue(v).Add(name.ToUpperInvariant())
                    Next
                    FlagNames(enumType) = byValue
                End If
            End SyncLock
            Dim names As List(Of String) = Nothing
            If byValue.TryGetValue(Convert.ToInt64(value), names) Then Return names
            Return New List(Of String)
        End Function

        ''' <summary>True when the item or any data object or list under it has one of the flags.</summary>
        ''' <summary>True when a fixed-slot list holds a slot flagged other than free or registered, in its screen's
        ''' own names (a prefix's or suffix's flag is the flag's number as text).</summary>
        Public Shared Function AnySlotEdited(ByVal list As IList, ByVal free As Device.Common.CEnumDefine.EEditFlag, ByVal registered As Device.Common.CEnumDefine.EEditFlag) As Boolean
            For Each x As Object In list
                Dim flag As Object = ValueOf(ValueMember(x.GetType(), "EditFlag"), x)
                Dim n As Integer = If(TypeOf flag Is String, CInt(Val(flag)), CInt(flag))
                If n <> CInt(free) AndAlso n <> CInt(registered) Then Return True
            Next
            Return False
        End Function

        Public Shared Function AnyFlag(ByVal item As Object, ByVal flags As String()) As Boolean
            If item Is Nothing Then Return False
            If HasFlag(item, flags) Then Return True
            If TypeOf item Is CDataCollection Then
                For Each x As Object In CType(item, IList)
                    If AnyFlag(x, flags) Then Return True
                Next
            ElseIf TypeOf item Is CDataObject Then
                For Each p As MemberInfo In ValueMembers(item.GetType())
                    Dim v As Object = ValueOf(p, item)
                    ' a fixed-slot list with its screen's own flag names answers for itself
                    If flags Is EditedFlags AndAlso TypeOf v Is CDataCollection Then
                        If CType(v, CDataCollection).IsEdited() Then Return True
                    ElseIf (TypeOf v Is CDataObject OrElse TypeOf v Is CDataCollection) AndAlso AnyFlag(v, flags) Then
                        Return True
                    End If
                Next
            End If
            Return False
        End Function

        Public Shared Function IsEntryItem(ByVal item As Object) As Boolean
            If item Is Nothing Then Return False
            Dim p As MemberInfo = ValueMember(item.GetType(), "IsEntry")
            If p IsNot Nothing AndAlso TypeOfValue(p) Is GetType(Boolean) Then Return CBool(ValueOf(p, item))
            Return Not HasFlag(item, DeletedFlags)
        End Function

        Private Shared Function IsKey(ByVal p As MemberInfo) As Boolean
            Return Array.IndexOf(KeyNames, p.Name) >= 0 OrElse p.Name = "EditFlag"
        End Function

        Public Shared Sub ResetToDefault(ByVal item As Object)
            Dim fresh As Object = Activator.CreateInstance(item.GetType())
            For Each p As MemberInfo In ValueMembers(item.GetType())
                If IsKey(p) Then Continue For
                SetValueOf(p, item, ValueOf(p, fresh))
            Next
        End Sub

        ''' <summary>Calls the parameterless method of that name on every data object under item.</summary>
        Public Shared Sub CallOnAll(ByVal item As Object, ByVal methodName As String)
            If item Is Nothing Then Return
            Dim m As MethodInfo = item.GetType().GetMethod(methodName, Type.EmptyTypes)
            If m IsNot Nothing Then m.Invoke(item, Nothing)
            If TypeOf item Is CDataCollection Then
                For Each x As Object In CType(item, IList)
                    CallOnAll(x, methodName)
                Next
            ElseIf TypeOf item Is CDataObject Then
                For Each p As MemberInfo In ValueMembers(item.GetType())
                    Dim v As Object = ValueOf(p, item)
                    If TypeOf v Is CDataObject OrElse TypeOf v Is CDataCollection Then CallOnAll(v, methodName)
                Next
            End If
        End Sub

        Public Shared Function IsDefaultValue(ByVal item As Object) As Boolean
            Dim fresh As Object = Activator.CreateInstance(item.GetType())
            For Each p As MemberInfo In ValueMembers(item.GetType())
                If IsKey(p) Then Continue For
                If Not ValueEquals(ValueOf(p, item), ValueOf(p, fresh)) Then Return False
            Next
            Return True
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
            ' the EditFlag is not a value: the screens compare an edited item with the loaded one to set it
            For Each p As MemberInfo In ValueMembers(a.GetType())
                If p.Name = "EditFlag" Then Continue For
                If Not ValueEquals(ValueOf(p, a), ValueOf(p, b)) Then Return False
            Next
            Return True
        End Function
    End Class
End Namespace
