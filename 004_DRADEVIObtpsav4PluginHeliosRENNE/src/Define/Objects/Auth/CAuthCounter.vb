' Describes the definition items of an authentication counter record: two scalar items, AuthNo and
' UserType, plus five counter-list groups. Each group pairs an ArraySize item with one element
' definition, either a CCounter holding CounterType and Count or, for the size list, a
' CSizeCounter holding SizeCode and Count. Copy builds a new object and fills every property from
' the child's own Copy, recursing through the nested classes down to the CDefineItem leaves.
' Equals walks the same tree in the same declaration order and returns False at the first child
' that differs, so a new property needs matching lines in both methods of the class that owns it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth
    ''' <summary>
    ''' Definition items of AuthCounter (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAuthCounter
        ''' <summary>
        ''' Every property starts as a New instance, so a freshly built object can be copied or
        ''' compared at once; Copy and Equals dereference each property without a Nothing check, so
        ''' setting any of them to Nothing makes both throw a NullReferenceException.
        ''' </summary>
        Public Property AuthNo As New CDefineItem
        Public Property UserType As New CDefineItem
        ''' <summary>
        ''' The five list types are nested in this class, and each declares its own CCounter, so the
        ''' counter types are distinct and cannot be swapped between lists.
        ''' </summary>
        Public Property TotalCounterList As New CTotalCounterList
        Public Property CopyCounterList As New CCopyCounterList
        Public Property PrintCounterList As New CPrintCounterList
        Public Property ScanFaxCounterList As New CScanFaxCounterList
        Public Property TotalSizeCounterList As New CTotalSizeCounterList

        ''' <summary>
        ''' Definition items of TotalCounterList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CTotalCounterList
            ''' <summary>
            ''' ArraySize sits beside a single Counter, not a collection: the list is described by
            ''' one size item and one element definition.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property Counter As New CCounter

            ''' <summary>
            ''' Definition items of Counter (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CCounter
                Public Property CounterType As New CDefineItem
                Public Property Count As New CDefineItem

                ''' <summary>
                ''' Returns a new CCounter whose two items come from CDefineItem.Copy; how deep that
                ''' copy goes is decided by CDefineItem.
                ''' </summary>
                Public Function Copy() As CCounter
                    Dim objCopy As New CCounter
                    objCopy.CounterType = Me.CounterType.Copy()
                    objCopy.Count = Me.Count.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' CounterType is compared first, and Count only when the types match; objInfo
                ''' itself must not be Nothing.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CCounter) As Boolean
                    If Me.CounterType.Equals(objInfo.CounterType) = False Then Return False
                    If Me.Count.Equals(objInfo.Count) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' The result is a new list object holding a new CCounter, so neither wrapper is shared
            ''' with the source.
            ''' </summary>
            Public Function Copy() As CTotalCounterList
                Dim objCopy As New CTotalCounterList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.Counter = Me.Counter.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' Delegates to the nested CCounter.Equals, so a difference deep inside, for example
            ''' only in Count, still makes this return False.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CTotalCounterList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.Counter.Equals(objInfo.Counter) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of CopyCounterList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCopyCounterList
            ''' <summary>
            ''' Same shape as CTotalCounterList but declared separately, so its Counter is a
            ''' CCopyCounterList.CCounter, a different type from the total list's.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property Counter As New CCounter

            ''' <summary>
            ''' Definition items of Counter (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CCounter
                Public Property CounterType As New CDefineItem
                Public Property Count As New CDefineItem

                Public Function Copy() As CCounter
                    Dim objCopy As New CCounter
                    objCopy.CounterType = Me.CounterType.Copy()
                    objCopy.Count = Me.Count.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' Same steps as the total list's counter; an edit to one nested CCounter is not
                ''' picked up by the other three, each must be changed on its own.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CCounter) As Boolean
                    If Me.CounterType.Equals(objInfo.CounterType) = False Then Return False
                    If Me.Count.Equals(objInfo.Count) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CCopyCounterList
                Dim objCopy As New CCopyCounterList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.Counter = Me.Counter.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CCopyCounterList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.Counter.Equals(objInfo.Counter) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of PrintCounterList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CPrintCounterList
            ''' <summary>
            ''' PrintCounterList on CAuthCounter must hold an instance of this exact type, not
            ''' another list with the same members.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property Counter As New CCounter

            ''' <summary>
            ''' Definition items of Counter (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CCounter
                Public Property CounterType As New CDefineItem
                Public Property Count As New CDefineItem

                Public Function Copy() As CCounter
                    Dim objCopy As New CCounter
                    objCopy.CounterType = Me.CounterType.Copy()
                    objCopy.Count = Me.Count.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CCounter) As Boolean
                    If Me.CounterType.Equals(objInfo.CounterType) = False Then Return False
                    If Me.Count.Equals(objInfo.Count) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CPrintCounterList
                Dim objCopy As New CPrintCounterList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.Counter = Me.Counter.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CPrintCounterList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.Counter.Equals(objInfo.Counter) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of ScanFaxCounterList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CScanFaxCounterList
            ''' <summary>
            ''' Declared like the other CCounter-based lists; ScanFaxCounterList must hold this
            ''' type.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property Counter As New CCounter

            ''' <summary>
            ''' Definition items of Counter (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CCounter
                Public Property CounterType As New CDefineItem
                Public Property Count As New CDefineItem

                Public Function Copy() As CCounter
                    Dim objCopy As New CCounter
                    objCopy.CounterType = Me.CounterType.Copy()
                    objCopy.Count = Me.Count.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CCounter) As Boolean
                    If Me.CounterType.Equals(objInfo.CounterType) = False Then Return False
                    If Me.Count.Equals(objInfo.Count) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Copies ArraySize, then recurses into this list's own CCounter.Copy.
            ''' </summary>
            Public Function Copy() As CScanFaxCounterList
                Dim objCopy As New CScanFaxCounterList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.Counter = Me.Counter.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CScanFaxCounterList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.Counter.Equals(objInfo.Counter) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of TotalSizeCounterList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CTotalSizeCounterList
            ''' <summary>
            ''' Unlike the other four lists, the element here is a CSizeCounter keyed by SizeCode
            ''' instead of CounterType, so code that handles the CCounter-based lists cannot reuse
            ''' it for this one.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property SizeCounter As New CSizeCounter

            ''' <summary>
            ''' Definition items of SizeCounter (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CSizeCounter
                Public Property SizeCode As New CDefineItem
                Public Property Count As New CDefineItem

                Public Function Copy() As CSizeCounter
                    Dim objCopy As New CSizeCounter
                    objCopy.SizeCode = Me.SizeCode.Copy()
                    objCopy.Count = Me.Count.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' SizeCode is compared before Count; either mismatch returns False.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CSizeCounter) As Boolean
                    If Me.SizeCode.Equals(objInfo.SizeCode) = False Then Return False
                    If Me.Count.Equals(objInfo.Count) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Mirrors the other lists' Copy but copies SizeCounter in place of Counter.
            ''' </summary>
            Public Function Copy() As CTotalSizeCounterList
                Dim objCopy As New CTotalSizeCounterList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.SizeCounter = Me.SizeCounter.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CTotalSizeCounterList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.SizeCounter.Equals(objInfo.SizeCounter) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Calls Copy on all seven properties in declaration order; each list's Copy recurses into
        ''' its element definition, so one call here rebuilds every wrapper object below
        ''' CAuthCounter.
        ''' </summary>
        Public Function Copy() As CAuthCounter
            Dim objCopy As New CAuthCounter
            objCopy.AuthNo = Me.AuthNo.Copy()
            objCopy.UserType = Me.UserType.Copy()
            objCopy.TotalCounterList = Me.TotalCounterList.Copy()
            objCopy.CopyCounterList = Me.CopyCounterList.Copy()
            objCopy.PrintCounterList = Me.PrintCounterList.Copy()
            objCopy.ScanFaxCounterList = Me.ScanFaxCounterList.Copy()
            objCopy.TotalSizeCounterList = Me.TotalSizeCounterList.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares the two scalar items and then the five lists in declaration order, stopping at
        ''' the first mismatch: if two objects differ only in ScanFaxCounterList's Count, the first
        ''' six checks pass, the seventh descends to CCounter.Equals and returns False, and
        ''' TotalSizeCounterList is never compared. As an Overloads, not an Overrides, it runs only
        ''' when the argument is typed CAuthCounter; calls through Object use the inherited
        ''' Object.Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthCounter) As Boolean
            If Me.AuthNo.Equals(objInfo.AuthNo) = False Then Return False
            If Me.UserType.Equals(objInfo.UserType) = False Then Return False
            If Me.TotalCounterList.Equals(objInfo.TotalCounterList) = False Then Return False
            If Me.CopyCounterList.Equals(objInfo.CopyCounterList) = False Then Return False
            If Me.PrintCounterList.Equals(objInfo.PrintCounterList) = False Then Return False
            If Me.ScanFaxCounterList.Equals(objInfo.ScanFaxCounterList) = False Then Return False
            If Me.TotalSizeCounterList.Equals(objInfo.TotalSizeCounterList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
