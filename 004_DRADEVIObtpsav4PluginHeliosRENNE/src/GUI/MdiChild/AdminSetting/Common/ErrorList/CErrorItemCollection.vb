' Keeps an ordered list of CErrorItem entries on top of CollectionBase, with typed wrappers for
' adding, locating, inserting and removing entries. Copy duplicates each entry so the new list can
' be changed without touching this one, and Equals compares two lists entry by entry in order.
' IsFoundError and GetEditFlag both scan from the front and stop at the first matching entry, so
' when several entries match, only the earliest one counts.
Namespace GUI.MdiChild.AdminSetting.Common.ErrorList
    Public Class CErrorItemCollection
        Inherits System.Collections.CollectionBase

        ''' <summary>
        ''' Index is zero-based; an index outside 0 to Count - 1 throws from the underlying list.
        ''' </summary>
        Default Property Item(ByVal index As Integer) As CErrorItem
            Get
                Return List.Item(index)
            End Get

            Set(ByVal Value As CErrorItem)
                List.Item(index) = Value
            End Set
        End Property

#Region "Add method"

        ''' <summary>
        ''' Returns the zero-based position the entry was stored at, which equals the count before
        ''' the add.
        ''' </summary>
        Function Add(ByVal value As CErrorItem) As Integer
            Return (List.Add(value))
        End Function
#End Region

#Region "IndexOf method"

        ''' <summary>
        ''' Returns -1 when the entry is not in the list.
        ''' </summary>
        Function IndexOf(ByVal value As CErrorItem) As Integer
            Return (List.IndexOf(value))
        End Function
#End Region

#Region "Insert method"

        Sub Insert(ByVal index As Integer, ByVal value As CErrorItem)
            List.Insert(index, value)
        End Sub
#End Region

#Region "Remove method"

        Sub Remove(ByVal value As CErrorItem)
            List.Remove(value)
        End Sub
#End Region

#Region "Contains method"

        Function Contains(ByVal value As CErrorItem) As Boolean
            Return (List.Contains(value))
        End Function
#End Region

#Region "Copy method"
        Public Function Copy() As CErrorItemCollection
            Dim returnValue As New CErrorItemCollection
            ' An empty list yields a new, empty collection.
            For i As Integer = 0 To Me.Count - 1
                returnValue.Add(Me.Item(i).Copy)
            Next

            Return returnValue
        End Function
#End Region

#Region "Equals"
        Public Overloads Function Equals(ByVal objInfo As CErrorItemCollection) As Boolean
            If objInfo Is Nothing Then
                Return False
            End If

            ' Lists of different lengths can never match, and the check also keeps the loop from
            ' indexing past the shorter list.
            If objInfo.Count <> Me.Count Then
                Return False
            End If

            For i As Integer = 0 To Me.Count - 1
                ' Entries are compared position by position, so the same entries in a different
                ' order make the lists unequal.
                If objInfo.Item(i).Equals(Me.Item(i)) = False Then
                    Return False
                End If
            Next
            Return True
        End Function
#End Region

#Region "IsFoundError"
        ''' <summary>
        ''' check found error
        ''' </summary>
        ''' <param name="enmAdminType">Type Admin</param>
        ''' <param name="strResource">out resource</param>
        ''' <param name="strDetailMessage">out detail message</param>
        ''' <param name="intArrayPoint">array point</param>
        ''' <returns>bln found or not</returns>
        Public Function IsFoundError(ByVal enmAdminType As CConst.TypeAdminSetting, _
                                     ByRef strResource As String, ByRef strDetailMessage As String, ByVal intArrayPoint As Integer) As Boolean
            Dim bln As Boolean = False
            ' The resource is cleared first so callers get an empty string when nothing matches;
            ' the detail message is left as it was passed in.
            strResource = ""
            For i As Integer = 0 To Me.Count - 1
                If Me.Item(i).AdminType = enmAdminType Then
                    ' -1 matches any ItemIndex; with entries (type A, index 2) and (type A, index
                    ' 5), a point of 5 returns the second entry while -1 returns the first.
                    If intArrayPoint = -1 Or intArrayPoint = Me.Item(i).ItemIndex Then
                        strResource = Me.Item(i).ResourceCode
                        strDetailMessage = Me.Item(i).DetailMessage
                        bln = True
                        Exit For
                    End If
                End If
            Next
            Return bln
        End Function
#End Region

#Region "GetEditFlag"
        Public Function GetEditFlag(ByVal enmTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
            ' None_ is returned when no entry maps to the requested tree node type, including when
            ' the list is empty.
            Dim enmEditFlg As v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None_
            For i As Integer = 0 To Me.Count - 1
                ' Each entry's admin type and item index are mapped to a tree node type, and the
                ' first hit marks the result Modify and ends the scan.
                If CControl.GetTreeType(Me.Item(i).AdminType, Me.Item(i).ItemIndex) = enmTreeNodeType Then
                    enmEditFlg = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify
                    Exit For
                End If
            Next
            Return enmEditFlg
        End Function
#End Region

    End Class
End Namespace
