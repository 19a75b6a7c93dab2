' Fills missing or zero defaults into a device admin setting, checks whether this machine's own
' IPv4 address passes the setting's IP admission and rejection filters, and starts a full
' validation whose errors go to the error-list control. IpToLong turns addresses into comparable
' numbers. CheckIpRange tests each configured range, or, when one end is blank, one of the
' zero-range checks does, and these treat the filled end as a single address. Rejection is applied
' before admission, so a match in any rejection range fails the check even when an admission range
' also matches.
Imports System.Security.Cryptography
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports System.Net
Imports DRADEVIO.bt.psa.v4.ResourceManager
Imports DRADEVIO.bt.psa.v4.SdkLibV719

Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>
        ''' Repairs only blank, non-numeric or zero values and empty lists, so values the user
        ''' already set are kept.
        ''' </summary>
        Public Shared Sub SettingDefaultCollection(objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)

            ' The call time is stored as a string, so both "abc" and "0" become "20" here.
            If IsNumeric(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime) = False Then
                objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime = "20"
            Else
                If Convert.ToInt32(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime) = 0 Then
                    objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime = "20"
                End If
            End If

            ' The mail division size follows the same rule: non-numeric or 0 becomes "1000".
            If IsNumeric(objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DivisionSize) = False Then
                objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DivisionSize = "1000"
            Else
                If Convert.ToInt32(objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DivisionSize) = 0 Then
                    objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DivisionSize = "1000"
                End If
            End If

            ' Sender entries are created only when the list is completely empty; a list with any
            ' entries is left as it is, even if it has fewer than 20. New entries get Index "1" to
            ' "20", Name "Name1" to "Name20" and Entry "True".
            If objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Count = 0 Then
                Dim iFaxSenderIndex As Integer
                For iFaxSenderIndex = 1 To 20
                    Dim objFaxSenderInfo As New DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
                    With objFaxSenderInfo
                        .Index = iFaxSenderIndex.ToString
                        .Name = "Name" + iFaxSenderIndex.ToString
                        .Entry = "True"
                        objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Add(objFaxSenderInfo)
                    End With
                Next
            End If
            ' The SNMP users and communities the screens and checks look up by access type.
            SettingDefaultUser(objDeviceAdminSetting.NetworkSetting.Snmp.UserList, 1, "Discovery")
            SettingDefaultUser(objDeviceAdminSetting.NetworkSetting.Snmp.UserList, 2, "ReadOnly")
            SettingDefaultUser(objDeviceAdminSetting.NetworkSetting.Snmp.UserList, 3, "ReadWrite")
            SettingDefaultCommunity(objDeviceAdminSetting.NetworkSetting.Snmp.CommunityList, 1, "ReadOnly")
            SettingDefaultCommunity(objDeviceAdminSetting.NetworkSetting.Snmp.CommunityList, 2, "ReadWrite")
        End Sub

        ''' <summary>
        ''' Adds a community only when none with that access right exists, so calling it again has
        ''' no effect and an existing community keeps its own index.
        ''' </summary>
        Public Shared Sub SettingDefaultCommunity(ByRef objCommunityList As DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunityList, intIndex As Integer, strAccessRight As String)
            If objCommunityList.GetItemByAccessRight(strAccessRight) Is Nothing Then
                Dim objCommunity As New DataObjectV719.Device.AdminSetting.Network.Parameter.CCommunity
                With objCommunity
                    .Index = intIndex.ToString
                    .AccessRight = strAccessRight
                    objCommunityList.Add(objCommunity)
                End With
            End If
        End Sub

        ''' <summary>
        ''' Adds an SNMP user only when none with that access type exists; an existing user keeps
        ''' its index and other values.
        ''' </summary>
        Public Shared Sub SettingDefaultUser(ByRef objUserList As DataObjectV719.Device.AdminSetting.Network.CUserList, intIndex As Integer, strAccessType As String)
            If objUserList.GetItemByAccessType(strAccessType) Is Nothing Then
                Dim objUser As New DataObjectV719.Device.AdminSetting.Network.Parameter.CSnmpUser
                With objUser
                    .Index = intIndex.ToString
                    .AccessType = strAccessType
                    objUserList.Add(objUser)
                End With
            End If
        End Sub

        ''' <summary>
        ''' Both bounds are inclusive: with lngMyIP 192168001005 and range 192168001001 to
        ''' 192168001010 the result is ItsIn, and 192168001011 gives ItsOut. Both ends 0 means the
        ''' range is unset.
        ''' </summary>
        Private Shared Function CheckIpRange(lngMyIP As Long, lngFromIP As Long, lngTillIP As Long) As CheckType
            If lngFromIP = 0 And lngTillIP = 0 Then
                Return CheckType.NoSetting
            End If
            If (lngMyIP < lngFromIP) Or (lngMyIP > lngTillIP) Then
                Return CheckType.ItsOut
            End If
            Return CheckType.ItsIn
        End Function

        ''' <summary>
        ''' For a range with one blank end, the filled end must equal the address exactly; for
        ''' example, start 0 and end 192168001005 matches only 192168001005. The final ItsIn is
        ''' reached only when both ends are nonzero.
        ''' </summary>
        Private Shared Function CheckAdmissionZeroIpRange(lngMyIP As Long, lngFromIP As Long, lngTillIP As Long) As CheckType
            If lngFromIP = 0 And lngTillIP = 0 Then
                Return CheckType.NoSetting
            End If
            If lngFromIP = 0 AndAlso lngTillIP <> lngMyIP Then
                Return CheckType.ItsOut
            End If
            If lngTillIP = 0 AndAlso lngFromIP <> lngMyIP Then
                Return CheckType.ItsOut
            End If
            Return CheckType.ItsIn
        End Function

        ''' <summary>
        ''' Applies the same single-address rule to rejection ranges; the caller turns ItsIn into a
        ''' rejection of the address.
        ''' </summary>
        Private Shared Function CheckRejectionZeroIpRange(lngMyIP As Long, lngFromIP As Long, lngTillIP As Long) As CheckType
            If lngFromIP = 0 And lngTillIP = 0 Then
                Return CheckType.NoSetting
            End If
            If lngFromIP = 0 Then
                If lngTillIP = lngMyIP Then
                    Return CheckType.ItsIn
                Else
                    Return CheckType.ItsOut
                End If
            End If
            If lngTillIP = 0 Then
                If lngFromIP = lngMyIP Then
                    Return CheckType.ItsIn
                Else
                    Return CheckType.ItsOut
                End If
            End If
            Return CheckType.ItsIn
        End Function

        ''' <summary>
        ''' Returns True when the local machine's address would be allowed by the IP filtering in
        ''' the setting, and also when no usable IPv4 address is found.
        ''' </summary>
        Public Shared Function IpFilteringValidator(objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting) As Boolean
            Dim strMyAddr As String = ""
            ' Takes the first host address with a dot after position 1 and no colon past position
            ' 0, which skips IPv6 addresses. strMyAddr is reset on each miss, so it stays empty if
            ' no address qualifies.
            For Each objAddr As IPAddress In Dns.GetHostEntry(Dns.GetHostName()).AddressList
                strMyAddr = objAddr.ToString()
                If strMyAddr.IndexOf(".") > 1 And strMyAddr.IndexOf(":") <= 0 Then
                    Exit For
                Else
                    strMyAddr = ""
                End If
            Next
            If strMyAddr.Length = 0 Then Return True

            Dim lngFrom As Long
            Dim lngTill As Long
            Dim lngMyIP As Long = IpToLong(strMyAddr)
            Dim intIndex As Integer
            Dim blnTrue As Boolean = True
            Dim blnFalse As Boolean = Not blnTrue

            Dim blnAdmissionIsIn As Boolean
            ' With admission enabled, the address must fall in at least one range. An enabled list
            ' with no ranges, or with only ranges blank at both ends, therefore fails.
            If objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.IsEnable Then
                blnAdmissionIsIn = blnFalse
                For intIndex = 0 To objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.AddressRangeList.Count - 1
                    lngFrom = IpToLong(objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.AddressRangeList(intIndex).StartAddress)
                    lngTill = IpToLong(objDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.AddressRangeList(intIndex).EndAddress)
                    ' A range with either end 0 goes to the zero-range check. If both ends are 0,
                    ' that check returns NoSetting, which is not ItsIn, so the range is skipped.
                    If lngFrom = 0 Or lngTill = 0 Then
                        If CheckAdmissionZeroIpRange(lngMyIP, lngFrom, lngTill) = CheckType.ItsIn Then
                            blnAdmissionIsIn = blnTrue
                            Exit For
                        End If
                    Else
                        If CheckIpRange(lngMyIP, lngFrom, lngTill) = CheckType.ItsIn Then
                            blnAdmissionIsIn = blnTrue
                            Exit For
                        End If
                    End If
                Next intIndex
            Else
                blnAdmissionIsIn = blnTrue
            End If
            Dim blnRejectionIsIn As Boolean
            ' blnRejectionIsIn stays True while the address is not rejected and turns False on the
            ' first matching range; a disabled rejection list rejects nothing.
            If objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.IsEnable Then
                blnRejectionIsIn = blnTrue
                For intIndex = 0 To objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.AddressRangeList.Count - 1
                    lngFrom = IpToLong(objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.AddressRangeList(intIndex).StartAddress)
                    lngTill = IpToLong(objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.AddressRangeList(intIndex).EndAddress)
                    If lngFrom = 0 Or lngTill = 0 Then
                        If CheckRejectionZeroIpRange(lngMyIP, lngFrom, lngTill) = CheckType.ItsIn Then
                            blnRejectionIsIn = blnFalse
                            Exit For
                        End If
                    Else
                        If CheckIpRange(lngMyIP, lngFrom, lngTill) = CheckType.ItsIn Then
                            blnRejectionIsIn = blnFalse
                            Exit For
                        End If
                    End If
                Next intIndex
            Else
                blnRejectionIsIn = blnTrue
            End If
            ' Rejection takes priority: an address inside both an admission range and a rejection
            ' range returns False.
            If blnRejectionIsIn = blnFalse Then Return False
            If blnAdmissionIsIn = blnTrue Then Return True
            Return False
        End Function

        Private Shared Function IpToLong(strIpAddress As String) As Long
            If strIpAddress = "" Then
                Return 0
            End If
            Dim aryAddress As String() = strIpAddress.Split("."c)
            Dim strBuf As String = ""
            Dim intIndex As Integer
            For intIndex = 0 To aryAddress.GetUpperBound(0)
                strBuf += aryAddress(intIndex).PadLeft(3, "0"c)
            Next
            Return Convert.ToInt64(strBuf)
        End Function

        ''' <summary>
        ''' Clears the previous errors held by objParameterInfo and runs Validator with a fresh
        ''' list. Only when Validator returns False is that list passed to the error control, so a
        ''' passing run leaves objParameterInfo's error list empty.
        ''' </summary>
        Public Shared Sub AllValidator(objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByRef objParameterInfo As GUI.CParameterInfo, objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, objDeviceInfo As DataObjectV719.CDevice)
            Dim AdminErrorList As New ArrayList
            objParameterInfo.AdminErrorList.Clear()

            If Validator(objDeviceAdminSetting, AdminErrorList, objFunctionTreeNodeType, objDeviceInfo) = False Then
                GUI.MdiChild.AdminSetting.Common.ErrorList.CErrorControl.setErrorItems(objDeviceAdminSetting, AdminErrorList, objParameterInfo)
            End If

        End Sub

    End Class

End Namespace
