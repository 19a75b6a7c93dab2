' Compares an authentication counter record read from a device with its definition object, one
' item at a time, and stops at the first item that does not match. Every comparison goes through
' Validater.chkDefineItem. On a mismatch the method stores which item failed in
' Validater.ErrorItem_AUTH_COUNTER, stores the zero-based entry index in Validater.ErrorArrayPoint
' when the failure is inside a list, and returns False. The checks run in a fixed order: AuthNo,
' UserType, then the total, copy, print, scan/fax and total-size counter lists. Each list is
' checked first for its size and then entry by entry, so the error item always names the earliest
' failure in that order.
Option Strict Off

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' Valid is Shared and touches no instance members, so the class only groups this check. The
    ''' failure details live in shared members on Validater rather than in the returned Boolean.
    ''' </summary>
    Public Class AuthCounter
        Inherits CommonCheck

#Region " Fields/Const "

#End Region

#Region " Valid "

        ''' <summary>
        ''' [Validater.Valid]を判別します
        ''' </summary>
        ''' <param name="objCheckObject">デバイスから取得したオブジェクト</param>
        ''' <param name="objDefObject">定義のオブジェクト</param>
        ''' <returns>验证结果</returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As Device.UserAuth.Parameter.CAuthCounter, ByVal objDefObject As Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Auth.CAuthCounter) As Boolean

            ' The scalar identity fields are checked before any list. A record with a wrong AuthNo
            ' is therefore reported as an AuthNo error even if its counters also differ.
            If Validater.chkDefineItem(objCheckObject.AuthNo, objDefObject.AuthNo) = False Then
                Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.AuthNo
                Return False
            End If
            If Validater.chkDefineItem(objCheckObject.UserType, objDefObject.UserType) = False Then
                Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.UserType
                Return False
            End If

            ' An absent device list is treated as a list with zero entries: the literal "0" is
            ' compared with the definition's ArraySize. The definition object is read here even
            ' when the device list is missing, so it is expected to carry every list definition.
            If objCheckObject.TotalCounterList Is Nothing Then
                If Validater.chkDefineItem("0", objDefObject.TotalCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalCounterList_ArraySize
                    Return False
                End If
            Else
                ' The entry count is turned into a string so it is compared the same way as the
                ' definition's other values. If the size does not match, no entry is examined and
                ' ErrorArrayPoint is left unchanged.
                If Validater.chkDefineItem(objCheckObject.TotalCounterList.Count.ToString(), objDefObject.TotalCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalCounterList_ArraySize
                    Return False
                Else
                    Dim nCount As Integer = 0
                    ' Every device entry is compared with the one Counter template in the
                    ' definition, not with a per-position definition. For example, with three
                    ' entries where only the second has a wrong CounterType, the loop stops at
                    ' nCount = 1, sets the CounterType error item and sets ErrorArrayPoint to 1.
                    For nCount = 0 To objCheckObject.TotalCounterList.Count - 1 Step 1
                        ' CounterType is checked before Count. When both are wrong in the same
                        ' entry, the CounterType item is the one reported.
                        If Validater.chkDefineItem(objCheckObject.TotalCounterList(nCount).CounterType, objDefObject.TotalCounterList.Counter.CounterType) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalCounterList_TotalCounter_CounterType
                            ' ErrorArrayPoint is written only for entry-level failures. Size
                            ' failures and the AuthNo and UserType checks leave whatever value it
                            ' already held.
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                        If Validater.chkDefineItem(objCheckObject.TotalCounterList(nCount).Count, objDefObject.TotalCounterList.Counter.Count) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalCounterList_TotalCounter_Count
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                    Next
                End If
            End If

            ' The copy counters follow the same size-then-entries steps as the total counters,
            ' with their own error item constants. A failure in an earlier list means this block
            ' never runs.
            If objCheckObject.CopyCounterList Is Nothing Then
                If Validater.chkDefineItem("0", objDefObject.CopyCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.CopyCounterList_ArraySize
                    Return False
                End If
            Else
                If Validater.chkDefineItem(objCheckObject.CopyCounterList.Count.ToString(), objDefObject.CopyCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.CopyCounterList_ArraySize
                    Return False
                Else
                    Dim nCount As Integer = 0
                    For nCount = 0 To objCheckObject.CopyCounterList.Count - 1 Step 1
                        If Validater.chkDefineItem(objCheckObject.CopyCounterList(nCount).CounterType, objDefObject.CopyCounterList.Counter.CounterType) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.CopyCounterList_CopyCounter_CounterType
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                        If Validater.chkDefineItem(objCheckObject.CopyCounterList(nCount).Count, objDefObject.CopyCounterList.Counter.Count) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.CopyCounterList_CopyCounter_Count
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                    Next
                End If
            End If

            ' The print counters use the same pattern. An absent print list again counts as "0"
            ' entries against the definition's ArraySize.
            If objCheckObject.PrintCounterList Is Nothing Then
                If Validater.chkDefineItem("0", objDefObject.PrintCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.PrintCounterList_ArraySize
                    Return False
                End If
            Else
                If Validater.chkDefineItem(objCheckObject.PrintCounterList.Count.ToString(), objDefObject.PrintCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.PrintCounterList_ArraySize
                    Return False
                Else
                    Dim nCount As Integer = 0
                    For nCount = 0 To objCheckObject.PrintCounterList.Count - 1 Step 1
                        If Validater.chkDefineItem(objCheckObject.PrintCounterList(nCount).CounterType, objDefObject.PrintCounterList.Counter.CounterType) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.PrintCounterList_PrintCounter_CounterType
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                        If Validater.chkDefineItem(objCheckObject.PrintCounterList(nCount).Count, objDefObject.PrintCounterList.Counter.Count) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.PrintCounterList_PrintCounter_Count
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                    Next
                End If
            End If

            ' The scan/fax counters use the same pattern. Their entries are compared with the
            ' definition's single scan/fax Counter template.
            If objCheckObject.ScanFaxCounterList Is Nothing Then
                If Validater.chkDefineItem("0", objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                End If
            Else
                If Validater.chkDefineItem(objCheckObject.ScanFaxCounterList.Count.ToString(), objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                Else
                    Dim nCount As Integer = 0
                    For nCount = 0 To objCheckObject.ScanFaxCounterList.Count - 1 Step 1
                        If Validater.chkDefineItem(objCheckObject.ScanFaxCounterList(nCount).CounterType, objDefObject.ScanFaxCounterList.Counter.CounterType) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.ScanFaxCounterList_ScanFaxCounter_CounterType
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                        If Validater.chkDefineItem(objCheckObject.ScanFaxCounterList(nCount).Count, objDefObject.ScanFaxCounterList.Counter.Count) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.ScanFaxCounterList_ScanFaxCounter_Count
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                    Next
                End If
            End If

            ' The total-size list differs from the four lists above. Its entries are identified by
            ' SizeCode instead of CounterType, and its definition template is SizeCounter rather
            ' than Counter.
            If objCheckObject.TotalSizeCounterList Is Nothing Then
                If Validater.chkDefineItem("0", objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                End If
            Else
                If Validater.chkDefineItem(objCheckObject.TotalSizeCounterList.Count.ToString(), objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                Else
                    Dim nCount As Integer = 0
                    For nCount = 0 To objCheckObject.TotalSizeCounterList.Count - 1 Step 1
                        ' SizeCode is checked before Count, so a wrong size code is reported ahead
                        ' of a wrong count in the same entry.
                        If Validater.chkDefineItem(objCheckObject.TotalSizeCounterList(nCount).SizeCode, objDefObject.TotalSizeCounterList.SizeCounter.SizeCode) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                        If Validater.chkDefineItem(objCheckObject.TotalSizeCounterList(nCount).Count, objDefObject.TotalSizeCounterList.SizeCounter.Count) = False Then
                            Validater.ErrorItem_AUTH_COUNTER = Constant.Fixed.AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count
                            Validater.ErrorArrayPoint = nCount
                            Return False
                        End If
                    Next
                End If
            End If


            ' True is reached only after both scalar fields and all five lists have passed. The
            ' method does not clear ErrorItem_AUTH_COUNTER or ErrorArrayPoint on success, so those
            ' members may still hold values from an earlier failed check.
            Return True

        End Function
#End Region

#Region " Method "

#End Region

#Region " Common method "

#End Region

#Region " Event "

#End Region

    End Class
End Namespace
