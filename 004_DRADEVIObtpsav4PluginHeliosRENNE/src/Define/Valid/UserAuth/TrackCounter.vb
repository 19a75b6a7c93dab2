' Checks a tracking user counter against its definition: TrackType and TrackID first, then five
' counter lists in the order total, copy, print, scan/fax and total size. For each list, the
' element count is checked as a string against the definition's ArraySize, and then every element
' is checked against the single template the definition holds for that list. A list that is
' Nothing is checked as size "0" and has no elements to check. The first failure sets
' ErrorItem_TRACK_COUNTER, and for an element it also sets ErrorArrayPoint. It then returns False,
' so later lists are never looked at.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects

Namespace Define.Valid.UserAuth
    ''' <summary>
    ''' 追跡ユーザーカウンターの内容をチェックする
    ''' </summary>
    Public Class TrackCounter
        Inherits CommonCheck

        ''' <summary>
        ''' <para>機能		：   CTrackCounterチェックメソッド</para>
        ''' <para>説明		：   チェック対象の各項目を定義情報と照合する。</para>
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象</param>
        ''' <param name="objDefObject">定義情報</param>
        ''' <returns>チェック結果</returns>
        Public Shared Function Valid(ByVal objCheckObject As CTrackCounter, _
                                     ByVal objDefObject As Objects.Auth.CTrackCounter) As Boolean

            ' The two scalar items are checked before any list, so a bad TrackType or TrackID is
            ' reported even when the lists are also wrong.
            If chkDefineItem(objCheckObject.TrackType, objDefObject.TrackType) = False Then
                ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TrackType
                Return False
            End If

            If chkDefineItem(objCheckObject.TrackID, objDefObject.TrackID) = False Then
                ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TrackID
                Return False
            End If

            ' TotalCounter
            If objCheckObject.TotalCounterList Is Nothing Then
                ' A missing list is passed to chkDefineItem as the literal "0". Whether it is
                ' accepted therefore depends only on what the definition's ArraySize allows for a
                ' size of zero.
                If chkDefineItem("0", objDefObject.TotalCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalCounterList_ArraySize
                    Return False
                End If
            Else
                ' Count is turned into text so it goes through the same chkDefineItem as the other
                ' items. For example, a list of 3 counters is checked as "3" against ArraySize. If
                ' the size fails, no element is checked.
                If chkDefineItem(objCheckObject.TotalCounterList.Count.ToString, objDefObject.TotalCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalCounterList_ArraySize
                    Return False
                End If

                ' Every element is compared with the one Counter template in the definition, not
                ' with a per-index definition. So all entries must meet the same CounterType and
                ' Count rules.
                For i As Integer = 0 To objCheckObject.TotalCounterList.Count - 1
                    If chkDefineItem(objCheckObject.TotalCounterList(i).CounterType, objDefObject.TotalCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalCounterList_TotalCounter_CounterType
                        ' ErrorArrayPoint is the zero-based position of the failing element. For
                        ' example, if the third counter has a bad Count, then i = 2 and
                        ' ErrorArrayPoint is 2. Failures in a size check or a scalar item leave
                        ' ErrorArrayPoint unchanged.
                        ErrorArrayPoint = i
                        Return False
                    End If

                    If chkDefineItem(objCheckObject.TotalCounterList(i).Count, objDefObject.TotalCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalCounterList_TotalCounter_Count
                        ErrorArrayPoint = i
                        Return False
                    End If
                Next
            End If

            ' CopyCounter
            If objCheckObject.CopyCounterList Is Nothing Then
                ' The copy counter list follows the same pattern: Nothing is checked as size "0",
                ' and a present list is checked first for its size and then element by element.
                If chkDefineItem("0", objDefObject.CopyCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.CopyCounterList_ArraySize
                    Return False
                End If
            Else
                If chkDefineItem(objCheckObject.CopyCounterList.Count.ToString, objDefObject.CopyCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.CopyCounterList_ArraySize
                    Return False
                End If
                ' CounterType is checked before Count for each element, so when both are bad the
                ' CounterType item is reported.
                For i As Integer = 0 To objCheckObject.CopyCounterList.Count - 1
                    If chkDefineItem(objCheckObject.CopyCounterList(i).CounterType, objDefObject.CopyCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.CopyCounterList_CopyCounter_CounterType
                        ErrorArrayPoint = i
                        Return False
                    End If

                    If chkDefineItem(objCheckObject.CopyCounterList(i).Count, objDefObject.CopyCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.CopyCounterList_CopyCounter_Count
                        ErrorArrayPoint = i
                        Return False
                    End If
                Next
            End If


            ' PrintCounter
            If objCheckObject.PrintCounterList Is Nothing Then
                ' The print counter list is handled the same way as the total and copy lists, with
                ' its own error constants.
                If chkDefineItem("0", objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.PrintCounterList_ArraySize
                    Return False
                End If
            Else
                If chkDefineItem(objCheckObject.PrintCounterList.Count.ToString, objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.PrintCounterList_ArraySize
                    Return False
                End If

                ' This loop stops at the first bad print counter, recording its index in
                ' ErrorArrayPoint.
                For i As Integer = 0 To objCheckObject.PrintCounterList.Count - 1
                    If chkDefineItem(objCheckObject.PrintCounterList(i).CounterType, objDefObject.PrintCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.PrintCounterList_PrintCounter_CounterType
                        ErrorArrayPoint = i
                        Return False
                    End If
                    If chkDefineItem(objCheckObject.PrintCounterList(i).Count, objDefObject.PrintCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.PrintCounterList_PrintCounter_Count
                        ErrorArrayPoint = i
                        Return False
                    End If
                Next
            End If


            ' ScanFaxCounter
            If objCheckObject.ScanFaxCounterList Is Nothing Then
                ' The scan/fax counter list also treats a missing list as size "0" against its
                ' ArraySize.
                If chkDefineItem("0", objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                End If
            Else
                If chkDefineItem(objCheckObject.ScanFaxCounterList.Count.ToString, objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                End If
                ' Each scan/fax counter is compared with the definition's single Counter template.
                For i As Integer = 0 To objCheckObject.ScanFaxCounterList.Count - 1
                    If chkDefineItem(objCheckObject.ScanFaxCounterList(i).CounterType, objDefObject.ScanFaxCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.ScanFaxCounterList_ScanFaxCounter_CounterType
                        ErrorArrayPoint = i
                        Return False
                    End If
                    If chkDefineItem(objCheckObject.ScanFaxCounterList(i).Count, objDefObject.ScanFaxCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.ScanFaxCounterList_ScanFaxCounter_Count
                        ErrorArrayPoint = i
                        Return False
                    End If
                Next
            End If

            '合計印刷カウンター
            If objCheckObject.TotalSizeCounterList Is Nothing Then
                ' The total-size list uses the same size handling, but its definition template is
                ' SizeCounter rather than Counter.
                If chkDefineItem("0", objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                End If
            Else
                If chkDefineItem(objCheckObject.TotalSizeCounterList.Count.ToString, objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                End If
                For i As Integer = 0 To objCheckObject.TotalSizeCounterList.Count - 1
                    ' Elements of this list carry a SizeCode instead of a CounterType. SizeCode is
                    ' checked first, then Count, against the SizeCounter template.
                    If chkDefineItem(objCheckObject.TotalSizeCounterList(i).SizeCode, objDefObject.TotalSizeCounterList.SizeCounter.SizeCode) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode
                        ErrorArrayPoint = i
                        Return False
                    End If
                    If chkDefineItem(objCheckObject.TotalSizeCounterList(i).Count, objDefObject.TotalSizeCounterList.SizeCounter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Constant.Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count
                        ErrorArrayPoint = i
                        Return False
                    End If
                Next
            End If

            ' Reached only when the scalar items, all five list sizes and every element have
            ' passed.
            Return True

        End Function

    End Class
End Namespace
