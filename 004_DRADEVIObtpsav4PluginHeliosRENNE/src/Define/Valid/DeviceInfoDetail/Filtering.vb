' Validates an IP filtering setting against a definition object and reports whether it passed.
' Valids walks four sections in a fixed order: IPv4 admission, IPv4 rejection, IPv6 admission and
' IPv6 rejection. In each it checks the Enable flag and the address range list with the inherited
' chkDefineItem, and records each failure through setErrorItem. Before most per-entry failures it
' stores the entry index in Validater.ErrorArrayPoint, and before format failures it sets
' Validater.ErrorStatus to FormatPattern. Validater.ErrorLists is cleared on entry, and the result
' is True only when it is still empty after every check.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    Public Class Filtering
        Inherits CommonCheck

	''' <summary>
	''' Every check runs even after an earlier one fails, so one call may record several errors
	''' before the final count decides the result.
	''' </summary>
	Public Shared Function Valids(ByVal objCheckObject As Device.AdminSetting.Network.CIPFiltering, _
	                             ByVal objDefObject As Objects.DeviceInfoDetail.CFiltering) As Boolean
		
		' Clearing first means the result reflects only this call; errors left over from an
		' earlier validation would otherwise turn it False.
		Validater.ErrorLists.Clear()

        Dim aryPartsStartIpAddress As String()
        Dim aryPartsEndIpAddress As String()

        Dim index As Integer
        Dim validFlg As Boolean
        ' compFlg holds the outcome of the start-versus-end comparison. It is declared once for
        ' the whole method, but each four-octet comparison assigns it on every path before it is
        ' read.
        Dim compFlg As Boolean = False
		
        '-----------------------------------------------------------------------------
        ' [v4] Permitted for access
        '-----------------------------------------------------------------------------
        ' Enable
		If chkDefineItem(objCheckObject.Admission.Enable, objDefObject.Admission.Enable) = False Then
			setErrorItem(Constant.Fixed.FILTERING.Admission_Enable)
		End If
		' Array Size
		If objCheckObject.Admission.AddressRangeList Is Nothing Then
            ' 要素が空の場合は、ArraySizeがゼロでOK
            If chkDefineItem("0", objDefObject.Admission.AddressRangeList.ArraySize) = False Then
                ' A missing list counts as zero entries, so it passes only when the definition's
                ' ArraySize accepts "0".
                setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_ArraySize)
            End If
		Else
            ' When the entry count fails the definition, the entries themselves are not examined;
            ' the per-entry checks below run only once the count is accepted.
            If chkDefineItem(objCheckObject.Admission.AddressRangeList.Count.ToString(), objDefObject.Admission.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_ArraySize)
            Else
                ' Check items of array
                For i As Integer = 0 To objCheckObject.Admission.AddressRangeList.Count - 1
                    ' Access permitted(Start Address)
                    If chkDefineItem(objCheckObject.Admission.AddressRangeList(i).StartAddress, _
                                               objDefObject.Admission.AddressRangeList.AddressRange.StartAddress) = False Then
                        ' The failing entry's index is placed on Validater before setErrorItem is
                        ' called, the same order used for every per-entry error below.
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                    End If
                    ' Access permitted(End Address)
                    If chkDefineItem(objCheckObject.Admission.AddressRangeList(i).EndAddress, _
                                               objDefObject.Admission.AddressRangeList.AddressRange.EndAddress) = False Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                    End If

                    ' IPv4Filteringノードの範囲外のTRY数を増やす対応
                    If objCheckObject.Admission.AddressRangeList(i).StartAddress.Replace(".", "").Replace("0", "").Trim() = "" AndAlso
                        objCheckObject.Admission.AddressRangeList(i).EndAddress = "255.255.255.255" Then
                        Validater.ErrorArrayPoint = i
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern

                        setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                    End If

                    'IPv4フォーマットチェック
                    If Not chkPattern(objCheckObject.Admission.AddressRangeList(i).StartAddress, "[0-9.]+[0-9.]*") Then
                        Validater.ErrorArrayPoint = i
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern

                        setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                    End If

                    'IPv4フォーマットチェック
                    If Not chkPattern(objCheckObject.Admission.AddressRangeList(i).EndAddress, "[0-9.]+[0-9.]*") Then
                        Validater.ErrorArrayPoint = i
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern

                        setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                    End If

                    ' Start address must not be greater than end address
                    aryPartsStartIpAddress = objCheckObject.Admission.AddressRangeList(i).StartAddress.Split(".")
                    aryPartsEndIpAddress = objCheckObject.Admission.AddressRangeList(i).EndAddress.Split(".")

                    ' The ordering test runs only when both addresses split into exactly four
                    ' parts. Otherwise no ordering error is raised for this entry, whatever the
                    ' format checks found.
                    If aryPartsStartIpAddress.Length = 4 And aryPartsEndIpAddress.Length = 4 Then

                        validFlg = True

                        ' check values of IP is number or not
                        For index = 0 To aryPartsStartIpAddress.Length - 1
                            ' Uses the class's own IsNumeric, so a part passes only if
                            ' Integer.TryParse accepts it. One bad part in either address skips
                            ' the comparison for the whole entry.
                            If Not IsNumeric(aryPartsStartIpAddress(index)) OrElse Not IsNumeric(aryPartsEndIpAddress(index)) Then
                                validFlg = False
                                Exit For
                            End If
                        Next

                        If validFlg Then
                            For index = 0 To aryPartsStartIpAddress.Length - 1
                                If Convert.ToInt32(aryPartsStartIpAddress(index)) < Convert.ToInt32(aryPartsEndIpAddress(index)) Then
                                    compFlg = True
                                    Exit For
                                ElseIf Convert.ToInt32(aryPartsStartIpAddress(index)) > Convert.ToInt32(aryPartsEndIpAddress(index)) Then
                                    compFlg = False
                                    Exit For
                                Else
                                    ' Reached only while every octet so far is equal; at the last
                                    ' octet the two addresses are identical, which is accepted.
                                    If index = aryPartsStartIpAddress.Length - 1 Then
                                        compFlg = True
                                    End If
                                End If
                            Next

                            If Not compFlg Then
                                Validater.ErrorArrayPoint = i
                                ' An out-of-order range is reported against the end address, not
                                ' the start.
                                setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                            End If
                        End If
                    End If

                Next
            End If
		End If
		
        '-----------------------------------------------------------------------------
        ' [v4] Rejection
        '-----------------------------------------------------------------------------
        ' Rejection Filtering
		If chkDefineItem(objCheckObject.Rejection.Enable, objDefObject.Rejection.Enable) = False Then
			setErrorItem(Constant.Fixed.FILTERING.Rejection_Enable)
		End If
        ' Array Size
        If objCheckObject.Rejection.AddressRangeList Is Nothing Then
            ' 要素が空の場合は、ArraySizeがゼロでOK
            If chkDefineItem("0", objDefObject.Rejection.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_ArraySize)
            End If
        Else
            If chkDefineItem(objCheckObject.Rejection.AddressRangeList.Count.ToString(), objDefObject.Rejection.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_ArraySize)
            Else
                ' Check items of array
                For i As Integer = 0 To objCheckObject.Rejection.AddressRangeList.Count - 1
                    ' Access rejected(Start Address)
                    If chkDefineItem(objCheckObject.Rejection.AddressRangeList(i).StartAddress, _
                                     objDefObject.Rejection.AddressRangeList.AddressRange.StartAddress) = False Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_StartAddress)
                    End If
                    ' Access rejected(End Address)
                    If chkDefineItem(objCheckObject.Rejection.AddressRangeList(i).EndAddress, _
                                     objDefObject.Rejection.AddressRangeList.AddressRange.EndAddress) = False Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                    End If

                    'IPv4フォーマットチェック
                    If Not chkPattern(objCheckObject.Rejection.AddressRangeList(i).StartAddress, "[0-9.]+[0-9.]*") Then
                        Validater.ErrorArrayPoint = i
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern

                        setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_StartAddress)
                    End If

                    'IPv4フォーマットチェック
                    If Not chkPattern(objCheckObject.Rejection.AddressRangeList(i).EndAddress, "[0-9.]+[0-9.]*") Then
                        Validater.ErrorArrayPoint = i
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern

                        setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                    End If

                    ' Start address must not be greater than end address
                    aryPartsStartIpAddress = objCheckObject.Rejection.AddressRangeList(i).StartAddress.Split(".")
                    aryPartsEndIpAddress = objCheckObject.Rejection.AddressRangeList(i).EndAddress.Split(".")

                    ' Same four-part numeric ordering test as in the admission section.
                    If aryPartsStartIpAddress.Length = 4 And aryPartsEndIpAddress.Length = 4 Then

                        validFlg = True

                        ' check values of IP is number or not
                        For index = 0 To aryPartsStartIpAddress.Length - 1
                            If Not IsNumeric(aryPartsStartIpAddress(index)) OrElse Not IsNumeric(aryPartsEndIpAddress(index)) Then
                                validFlg = False
                                Exit For
                            End If
                        Next

                        If validFlg Then
                            For index = 0 To aryPartsStartIpAddress.Length - 1
                                If Convert.ToInt32(aryPartsStartIpAddress(index)) < Convert.ToInt32(aryPartsEndIpAddress(index)) Then
                                    compFlg = True
                                    Exit For
                                ElseIf Convert.ToInt32(aryPartsStartIpAddress(index)) > Convert.ToInt32(aryPartsEndIpAddress(index)) Then
                                    compFlg = False
                                    Exit For
                                Else
                                    If index = aryPartsStartIpAddress.Length - 1 Then
                                        compFlg = True
                                    End If
                                End If
                            Next

                            If Not compFlg Then
                                Validater.ErrorArrayPoint = i
                                ' As in admission, a reversed range is charged to the end address
                                ' item.
                                setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                            End If
                        End If

                    End If

                Next
            End If
        End If
		
        '-----------------------------------------------------------------------------
        ' [v6] Permitted for access
        '-----------------------------------------------------------------------------
        ' Enable
        If chkDefineItem(objCheckObject.IPv6Admission.Enable, objDefObject.IPv6Admission.Enable) = False Then
            setErrorItem(Constant.Fixed.FILTERING.V6Admission_Enable)
        End If
        ' Array Size
        If objCheckObject.IPv6Admission.AddressRangeList Is Nothing Then
            ' 要素が空の場合は、ArraySizeがゼロでOK
            If chkDefineItem("0", objDefObject.IPv6Admission.AddressRangeList.ArraySize) = False Then
                ' An absent IPv6 list is likewise treated as zero entries.
                setErrorItem(Constant.Fixed.FILTERING.V6Admission_AddressRangeList_ArraySize)
            End If
        Else
            If chkDefineItem(objCheckObject.IPv6Admission.AddressRangeList.Count.ToString(), _
                             objDefObject.IPv6Admission.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.V6Admission_AddressRangeList_ArraySize)
            Else
                ' For IPv6 entries only the start address is examined, and no format or ordering
                ' test is applied.
                For i As Integer = 0 To objCheckObject.IPv6Admission.AddressRangeList.Count - 1
                    ' Access permitted(Start Address)
                    If String.IsNullOrEmpty(objCheckObject.IPv6Admission.AddressRangeList(i).StartAddress) Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.V6Admission_AddressRangeList_AddressRange_StartAddress)
                    End If

                    ' This runs even when the emptiness check above already failed, so an empty
                    ' start address can record two errors for the same entry.
                    If chkDefineItem(objCheckObject.IPv6Admission.AddressRangeList(i).StartAddress, _
                                     objDefObject.IPv6Admission.AddressRangeList.AddressRange.StartAddress) = False Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.V6Admission_AddressRangeList_AddressRange_StartAddress)
                    End If
                Next
            End If
        End If

        '-----------------------------------------------------------------------------
        ' [v6] Rejection
        '-----------------------------------------------------------------------------
        ' Enable
        If chkDefineItem(objCheckObject.IPv6Rejection.Enable, objDefObject.IPv6Rejection.Enable) = False Then
            setErrorItem(Constant.Fixed.FILTERING.V6Rejection_Enable)
        End If
        ' Array Size
        If objCheckObject.IPv6Rejection.AddressRangeList Is Nothing Then
            ' 要素が空の場合は、ArraySizeがゼロでOK
            If chkDefineItem("0", objDefObject.IPv6Rejection.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.V6Rejection_AddressRangeList_ArraySize)
            End If
        Else
            If chkDefineItem(objCheckObject.IPv6Rejection.AddressRangeList.Count.ToString(), _
                             objDefObject.IPv6Rejection.AddressRangeList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.FILTERING.V6Rejection_AddressRangeList_ArraySize)
            Else
                ' Mirrors the IPv6 admission loop, with errors charged to the rejection items.
                For i As Integer = 0 To objCheckObject.IPv6Rejection.AddressRangeList.Count - 1
                    ' Access rejected(Start Address)
                    If String.IsNullOrEmpty(objCheckObject.IPv6Rejection.AddressRangeList(i).StartAddress) Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.V6Rejection_AddressRangeList_AddressRange_StartAddress)
                    End If

                    If chkDefineItem(objCheckObject.IPv6Rejection.AddressRangeList(i).StartAddress, _
                                     objDefObject.IPv6Rejection.AddressRangeList.AddressRange.StartAddress) = False Then
                        Validater.ErrorArrayPoint = i
                        setErrorItem(Constant.Fixed.FILTERING.V6Rejection_AddressRangeList_AddressRange_StartAddress)
                    End If
                Next
            End If
        End If

		' The result comes only from the shared error list, not from local flags, so any error
		' recorded during this call makes it False.
		If Validater.ErrorLists.Count > 0 Then
			Return False
		End If
		
		Return True
		
	End Function

    Private Shared Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean

        Return System.Text.RegularExpressions.Regex.Match(tgtVal, "^" & tgtPattern & "$").Success

    End Function

    ''' <summary>
    ''' Uses Integer.TryParse with the current culture, the same rules Convert.ToInt32 applies, so a
    ''' value that counts as numeric also converts without an exception. The parsed value is discarded.
    ''' </summary>
    Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim iDummy As Integer = 0
        ' A value too large for Integer, such as 99999999999, returns False, so the ordering
        ' comparison is skipped instead of Convert.ToInt32 overflowing.
        Return Integer.TryParse(sCheck, iDummy)
    End Function

	End Class
	
End Namespace
