' Shared helpers for program keys: validating one key or an imported collection, counting and
' deleting keys by edit flag, clearing keys that point at a removed abbreviation or group,
' resetting a key to default scan and fax settings, and building the value and label item lists
' that fill the editor's combo boxes and list columns. Validation runs a basic format check
' through Define.Validater, then checks tied to the send mode, then an S/MIME certificate expiry
' check, and reports the first failure as a resource key in a ByRef string. Each combo list is an
' ArrayList of CComboBoxListItem pairs: the first value is the stored setting, the second is
' display text from CResource.GetResource. Which items appear often depends on the key's send
' group, send mode or target model and on flags read from the CDevice. Edit flags carry a key's
' state: deletes move it to deleted or empty_deleted, and import validation marks failures as
' error_.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports BasicObject = DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
    ''' <summary>
    ''' Holds no instance state and every member is Shared. Validator sets fields on
    ''' Define.Validater before and after running checks, so that object carries state from one call
    ''' to the next.
    ''' </summary>
    Public Class CProgramKey

#Region "Enum"

        ''' <summary>
        ''' Nested enum with All = 0, Scan = 1 and Fax = 2. It is a separate type from
        ''' Device.Common.CEnumDefine.SendGroupType, which is the enum the methods in this class
        ''' compare against.
        ''' </summary>
        Public Enum SendGroupType
            All = 0
            Scan = 1
            Fax = 2
        End Enum

#End Region

#Region "Const"

        ''' <summary>
        ''' Subitem indexes 0 to 4 follow the order of the columns CreateListColumns adds: status,
        ''' number, name, send mode and address. If that column order changes, these indexes no
        ''' longer name the same columns.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NUMBER As Integer = 1
        Public Const SUBITEM_NAME As Integer = 2
        Public Const SUBITEM_SEND_MODE As Integer = 3
        Public Const SUBITEM_ADDRESS As Integer = 4

#End Region

#Region "Function"

        ''' <summary>
        ''' Returns True when the key passes every check and False otherwise, with strErrorResource
        ''' holding a resource key for the failure (empty on success). blnDoSendTypeNoneCheck turns
        ''' on the colour-model scan check and the None-mode check. strUseBoxID, when not empty, is
        ''' converted with Convert.ToBoolean, and devDate is parsed as a date only for Email keys
        ''' that carry S/MIME data.
        ''' </summary>
        Public Shared Function Validator(ByVal objProgramKey As Device.Address.CProgramKey, ByRef strErrorResource As String, _
                                         ByVal strUseBoxID As String, ByVal blnDoSendTypeNoneCheck As Boolean, ByVal devDate As String, _
                                         ByVal IsPrefixSuffix As Boolean) As Boolean

            ' Cleared first so that text left in the caller's variable by an earlier key cannot
            ' count as a failure here. ImportDataValidator reuses one variable for its whole loop,
            ' so it depends on this reset.
            strErrorResource = ""

            If (strErrorResource = "") Then

                '基本Formatチェック
                Define.Validater.ErrorItem_ABBR = Define.Constant.Fixed.ABBR.AbbrNo
                ' These shared fields are set before Execute runs. The later branches overwrite
                ' them with the send-mode item and the FormatPattern status whenever they report
                ' an error of their own.
                Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Necessary
                ' Execute returns False on failure, and only the first entry of ErrorLists is
                ' turned into a resource key, so a key with several format errors reports just
                ' one. The method returns at once here, skipping the send-mode and certificate
                ' checks.
                If (Define.Validater.Execute(objProgramKey, IsPrefixSuffix) = False) Then
                    With CType(Define.Validater.ErrorLists(0), Define.ErrorListItem)
                        strErrorResource = CValidateError.ToResource(.ErrorStatus, .ErrorFormatPatternValue)
                    End With
                End If

                If (strErrorResource <> "") Then
                    Return False
                End If
            End If

            ' Runs only when the caller asks for the send-type check and the key targets the Color
            ' model. Such a key with scanning disabled fails with Error_ModelTypeColor and returns
            ' before the send-mode checks. ImportDataValidator passes False, so imported keys skip
            ' both this check and the None check below.
            If ((blnDoSendTypeNoneCheck) AndAlso (objProgramKey.WhatIsMyTargetModel() = Device.Common.CEnumDefine.TargetModelType.Color)) Then
                If (objProgramKey.IsEnableScanSetting = False) Then
                    Define.Validater.ErrorItem_ABBR = Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                    Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.FormatPattern
                    strErrorResource = "Error_ModelTypeColor"
                    Return (False)
                End If
            End If

            '基本Formatチェック(SendModeに依存する項目)
            Select Case (objProgramKey.WhatIsMySendMode())

                ' Email, Fax and Ftp have no extra check at this point. Email keys still go
                ' through the S/MIME expiry check after the Select.
                Case Device.Common.CEnumDefine.SendModeType.Email

                Case Device.Common.CEnumDefine.SendModeType.Fax

                Case Device.Common.CEnumDefine.SendModeType.Ftp

                Case Device.Common.CEnumDefine.SendModeType.Box
                    ' Box mode is checked only when strUseBoxID has text. That text goes through
                    ' Convert.ToBoolean, so it must read True or False (case and surrounding
                    ' spaces are ignored), or a FormatException leaves the method.
                    ' CheckNeccesaryBox is handed strErrorResource, which the certificate test and
                    ' the final return then read.
                    If (strUseBoxID <> "") Then
                        Call CValidateError.CheckNeccesaryBox(objProgramKey.SendConfiguration.AddressInfo, strErrorResource, Convert.ToBoolean(strUseBoxID))
                    End If

                ' A None key fails only when the check is requested and both communication and
                ' scan settings are off. For example, scan on with communication off passes. There
                ' is no early return, but a non-empty strErrorResource makes the final result
                ' False anyway.
                Case Device.Common.CEnumDefine.SendModeType.None
                    If ((blnDoSendTypeNoneCheck) AndAlso ((objProgramKey.IsEnableCommunicationSetting = False) And (objProgramKey.IsEnableScanSetting = False))) Then
                        Define.Validater.ErrorItem_ABBR = Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.FormatPattern
                        strErrorResource = "Error_NoneSendMode"
                    End If

                ' Any other send mode gets no mode-specific check.
                Case Else

            End Select

            ' smime証明書の有効期限チェック
            If (strErrorResource = "") AndAlso (objProgramKey.WhatIsMySendMode() = Device.Common.CEnumDefine.SendModeType.Email) AndAlso (objProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist") Then
                'X509Certificateインスタンス生成
                Dim x509_2 As New System.Security.Cryptography.X509Certificates.X509Certificate(objProgramKey.SendConfiguration.AddressInfo.SmimeSetting.CertData)
                ' The certificate check runs only for an Email key with no earlier error and
                ' SmimeData exactly "Exist". The Finally releases the certificate and catches
                ' nothing. A failure building the certificate above or parsing either date
                ' therefore reaches the caller.
                Try
                    ' Both dates are parsed with Convert.ToDateTime under the current culture, and
                    ' GetExpirationDateString gives the expiry in local time. The test is strict:
                    ' a certificate expiring exactly at devDate passes, while one expiring a
                    ' second earlier fails with Error_SMime_File.
                    If (Convert.ToDateTime(x509_2.GetExpirationDateString()) < Convert.ToDateTime(devDate)) Then
                        Define.Validater.ErrorItem_ABBR = Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                        Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.FormatPattern
                        strErrorResource = "Error_SMime_File"
                    End If
                Finally
                    x509_2.Reset()
                    x509_2 = Nothing
                End Try
            End If

            ' Success rests only on strErrorResource being empty. Any branch above that sets a
            ' resource key, including the Box check, makes the result False.
            If (strErrorResource = "") Then Return True

            Return False
        End Function

        ''' <summary>
        ''' Validates each key that IsEntry reports as entered, with the colour and None send-type
        ''' checks turned off. A failing key is flagged error_. A passing key keeps its current
        ''' flag, so an earlier error_ is not cleared here. The error resource from each call is
        ''' discarded, and callers see failures only through EditFlag, for example by way of
        ''' DataCount's error count.
        ''' </summary>
        Public Shared Sub ImportDataValidator(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal sUseBoxID As String, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean)

            ' One variable is reused for every key; Validator clears it at the start of each call.
            Dim strErrorResource As String = ""

            For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection
                If (objProgramKey.IsEntry() = True) Then
                    If (Validator(objProgramKey, strErrorResource, sUseBoxID, False, devDate, IsPrefixSuffix) = False) Then
                        objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.error_
                    End If
                End If
            Next

        End Sub

        ''' <summary>
        ''' Counts a collection by EditFlag. Only entry_empty, entry and edited add to the entry
        ''' count, and error_ adds to the error count. empty is listed but adds nothing, and flags
        ''' the Select does not name add nothing either.
        ''' </summary>
        Public Shared Sub DataCount(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection
                Select Case (objProgramKey.EditFlag)
                    Case Device.Common.CEnumDefine.EEditFlag.empty
                        'Nothing To Do
                    Case Device.Common.CEnumDefine.EEditFlag.entry_empty
                        intEntryCount = intEntryCount + 1
                    Case Device.Common.CEnumDefine.EEditFlag.entry
                        intEntryCount = intEntryCount + 1
                    Case Device.Common.CEnumDefine.EEditFlag.error_
                        intErrorCount = intErrorCount + 1
                    Case Device.Common.CEnumDefine.EEditFlag.edited
                        intEntryCount = intEntryCount + 1
                End Select
            Next

            ' Every key not counted as an entry or an error is counted as empty, so any flag the
            ' Select does not name (deleted, empty_deleted, entry_edited) lands here. For example,
            ' 100 keys with 30 entry or edited and 5 error_ give 30 entries, 5 errors and 65 empty.
            intEmptyCount = objProgramKeyCollection.Count - intEntryCount - intErrorCount

        End Sub

        ''' <summary>
        ''' Appends the send modes this device can offer to strSendModeList in a fixed order, ending
        ''' with an empty entry. The array is not cleared first: passing Nothing gives a fresh list,
        ''' while passing an existing array adds these entries after its current ones. With every
        ''' condition met the call adds 12 entries. With all conditional ones excluded it adds 8:
        ''' Email, Ftp, WebDav, Smb, Abbr, GroupAbbr, None and the empty one.
        ''' </summary>
        Public Shared Sub CreateSendModeList(ByRef strSendModeList() As String, ByVal objParameterInfo As CParameterInfo, ByVal strSendGroup As String, ByVal objDeviceInfo As DataObjectV751.CDevice)

            'Email
            AddSendModeList(strSendModeList, "Email")

            'Fax
            If Not ((objDeviceInfo.IsOthersMarketArea2) AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device)) Then
                ' Fax is left out in two market and model combinations: OthersMarketArea2 with a
                ' FalconBK3 or Falcon3 device, and OthersChinaMarketArea2 with a Falcon25And3
                ' device. The same two exclusions guard IPAddressFax and Ifax below.
                If Not ((objDeviceInfo.IsOthersChinaMarketArea2) AndAlso (objDeviceInfo.IsFalcon25And3Device)) Then
                    AddSendModeList(strSendModeList, "Fax")
                End If
            End If

            'Ftp
            AddSendModeList(strSendModeList, "Ftp")

            'WebDav
            AddSendModeList(strSendModeList, "WebDav")

            'Smb 
            AddSendModeList(strSendModeList, "Smb")

            'IpAddressFax
            If Not ((objDeviceInfo.IsSparrowDevice) OrElse (objDeviceInfo.IsSparrowBKDevice)) Then
                ' Reached only when the device is neither Sparrow nor SparrowBK. The same market
                ' and model exclusions as for Fax then apply.
                If Not ((objDeviceInfo.IsOthersMarketArea2) AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device)) Then
                    If Not ((objDeviceInfo.IsOthersChinaMarketArea2) AndAlso (objDeviceInfo.IsFalcon25And3Device)) Then
                        AddSendModeList(strSendModeList, "IPAddressFax")
                    End If
                End If
            End If

            'Ifax
            If (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True) Then
                ' Ifax needs an HDD, which is read straight from the device's loading-option data.
                ' Box below asks objParameterInfo.IsHddInstalled instead, so the two checks read
                ' different sources.
                If Not ((objDeviceInfo.IsOthersMarketArea2) AndAlso (objDeviceInfo.IsFalconBK3Device OrElse objDeviceInfo.IsFalcon3Device)) Then
                    If Not ((objDeviceInfo.IsOthersChinaMarketArea2) AndAlso (objDeviceInfo.IsFalcon25And3Device)) Then
                        AddSendModeList(strSendModeList, "Ifax")
                    End If
                End If
            End If

            'Box
            If (objParameterInfo.IsHddInstalled(objDeviceInfo) = True) Then
                AddSendModeList(strSendModeList, "Box")
            End If

            'Abbr
            AddSendModeList(strSendModeList, "Abbr")

            'GroupAbbr
            AddSendModeList(strSendModeList, "GroupAbbr")

            'None
            AddSendModeList(strSendModeList, "None")

            ' The empty string is appended on every call, so the array always ends with a blank
            ' entry after None.
            AddSendModeList(strSendModeList, "")

        End Sub

        ''' <summary>
        ''' Grows the array by one element per call. A Nothing array becomes a one-element array.
        ''' Otherwise a new array one element longer is allocated, the old elements are copied and
        ''' the new value is placed last. Example: an array with upper bound 2 (three items) becomes
        ''' length 4, three elements are copied and strSendMode lands at index 3. Each call copies
        ''' the whole array, so building n entries copies about n(n-1)/2 elements in total.
        ''' </summary>
        Private Shared Sub AddSendModeList(ByRef strSendModeList() As String, ByVal strSendMode As String)

            If strSendModeList Is Nothing Then
                strSendModeList = New String(0) {}
                strSendModeList(0) = strSendMode

            Else
                Dim intOldUpperBound As Integer = strSendModeList.GetUpperBound(0)
                Dim arryOld As String() = strSendModeList
                strSendModeList = New String(intOldUpperBound + 1) {}
                If Not arryOld Is Nothing Then Array.Copy(arryOld, strSendModeList, Math.Min(intOldUpperBound + 2, arryOld.Length))

                strSendModeList(intOldUpperBound + 1) = strSendMode
            End If

        End Sub

        ''' <summary>
        ''' IsEdited and IsError below only forward to the collection's methods of the same name, so
        ''' their rules live in the collection class.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection) As Boolean
            Return objProgramKeyCollection.IsEdited()
        End Function

        Public Shared Function IsError(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection) As Boolean
            Return objProgramKeyCollection.IsError()
        End Function

        ''' <summary>
        ''' Resets every Abbr-mode key whose AbbrNo equals strAbbrNo as an integer, so "07" and "7"
        ''' match. GroupAbbr keys whose group lists the number are not touched. Text that fails the
        ''' local IsNumeric check makes the call do nothing. There is no Try here, so a key whose
        ''' AbbrNo is not integer text makes Convert.ToInt32 throw out of this method, unlike
        ''' IsFoundLinkAbbrData, which swallows such exceptions.
        ''' </summary>
        Public Shared Sub RemoveAbbrData(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal strAbbrNo As String)

            If (IsNumeric(strAbbrNo)) Then

                For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection

                    If (objProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Abbr) Then
                        If (Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(strAbbrNo)) Then
                            ' The flag is read before SetDefault, so the new flag depends on the
                            ' key's state before the reset. A key that was entry_empty becomes
                            ' empty_deleted, and any other key, for example entry, edited or
                            ' error_, becomes deleted.
                            Dim iCurrentFlag As Device.Common.CEnumDefine.EEditFlag = objProgramKey.EditFlag

                            objProgramKey.SetDefault(False)

                            If iCurrentFlag = Device.Common.CEnumDefine.EEditFlag.entry_empty Then
                                objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.empty_deleted
                            Else
                                objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.deleted
                            End If

                        End If
                    End If

                Next

            End If

        End Sub

        ''' <summary>
        ''' Reports whether any key still refers to the abbreviation number. A match is either an
        ''' Abbr-mode key with that AbbrNo or a GroupAbbr-mode key whose group, looked up in
        ''' objGroupAbbrCollection, lists the number. Any exception, such as a non-integer number in
        ''' a key or a group, is caught, and the value found so far is returned, so a failure before
        ''' any match yields False.
        ''' </summary>
        Public Shared Function IsFoundLinkAbbrData(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal strAbbrNo As String, ByVal objGroupAbbrCollection As Device.Address.CGroupAbbrCollection) As Boolean

            Dim bIsLinkData As Boolean = False

            Try
                If (IsNumeric(strAbbrNo)) Then

                    Dim objSrcGroupAbbr As Device.Address.CGroupAbbr

                    For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection

                        If (objProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Abbr) Then
                            If (Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(strAbbrNo)) Then
                                bIsLinkData = True
                                Exit For
                            End If
                        ElseIf objProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.GroupAbbr Then

                            objSrcGroupAbbr = Nothing
                            ' The group is looked up by the key's GroupAbbrNo converted to an
                            ' integer. If the lookup returns Nothing, the key is passed over.
                            objSrcGroupAbbr = CGroupAbbr.GetGroupAbbrFromNo(objGroupAbbrCollection, Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo))

                            If (objSrcGroupAbbr Is Nothing = False) Then

                                ' The group's list is scanned from the end, and order does not
                                ' change the result because any match sets the flag. Exit For
                                ' leaves only this inner loop and the outer loop carries on, but
                                ' bIsLinkData is never set back to False, so the result stays
                                ' True.
                                For k As Integer = objSrcGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1

                                    If (Convert.ToInt32(objSrcGroupAbbr.AbbrNoList(k)) = Convert.ToInt32(strAbbrNo)) Then
                                        bIsLinkData = True
                                        Exit For
                                    End If

                                Next

                            End If

                        End If

                    Next

                End If
            Catch ex As Exception

            End Try

            Return (bIsLinkData)

        End Function

        ''' <summary>
        ''' Applies the same reset-and-flag steps as RemoveAbbrData to GroupAbbr-mode keys whose
        ''' GroupAbbrNo matches strGroupAbbrNo as an integer. Abbr keys and the groups themselves
        ''' are left as they are. A key whose GroupAbbrNo is not integer text makes Convert.ToInt32
        ''' throw out of the method.
        ''' </summary>
        Public Shared Sub RemoveGroupAbbrData(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal strGroupAbbrNo As String)

            If (IsNumeric(strGroupAbbrNo)) Then

                For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection

                    If (objProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.GroupAbbr) Then

                        If (Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(strGroupAbbrNo)) Then
                            ' Captured before SetDefault: entry_empty maps to empty_deleted, and
                            ' every other flag maps to deleted.
                            Dim iCurrentFlag As Device.Common.CEnumDefine.EEditFlag = objProgramKey.EditFlag

                            objProgramKey.SetDefault(False)

                            If iCurrentFlag = Device.Common.CEnumDefine.EEditFlag.entry_empty Then
                                objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.empty_deleted
                            Else
                                objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.deleted
                            End If
                        End If

                    End If

                Next

            End If

        End Sub

        ''' <summary>
        ''' Returns True when some GroupAbbr-mode key's GroupAbbrNo equals strGroupAbbrNo as an
        ''' integer, stopping at the first match. Text that fails the local IsNumeric check gives
        ''' False. A conversion exception can only happen before a match, because the loop exits on
        ''' a match, so a swallowed exception always yields False.
        ''' </summary>
        Public Shared Function IsFoundLinkGroupAbbrData(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal strGroupAbbrNo As String) As Boolean

            Dim bIsLinkData As Boolean = False

            Try

                If (IsNumeric(strGroupAbbrNo)) Then

                    For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection

                        If (objProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.GroupAbbr) Then

                            If (Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(strGroupAbbrNo)) Then
                                bIsLinkData = True
                                Exit For
                            End If

                        End If

                    Next

                End If

            Catch ex As Exception

            End Try

            Return (bIsLinkData)

        End Function

        ''' <summary>
        ''' Builds the resolution choices for the key's send group. Scan gets four dpi values from
        ''' 200x200 to 600x600, Fax gets four fax modes from Normal to UltraSuperFine, and any other
        ''' group gets an empty list. The parameterless overload further down returns a different,
        ''' fixed list that does not look at a key.
        ''' </summary>
        Public Shared Function GetResolutionItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objResolutionItemList As New ArrayList

            Select Case (objProgramKey.WhatIsMySendGroup())

                Case Device.Common.CEnumDefine.SendGroupType.Scan

                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600", "", "")))

                Case Device.Common.CEnumDefine.SendGroupType.Fax

                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Normal", Library.CResource.GetResource("FaxType_Normal", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Fine", Library.CResource.GetResource("FaxType_Fine", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("SuperFine", Library.CResource.GetResource("FaxType_SuperFine", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("UltraSuperFine", Library.CResource.GetResource("FaxType_UltraSuperFine", "", "")))

            End Select

            Return objResolutionItemList

        End Function

        ''' <summary>
        ''' Scan keys get Pdf, CompactPdf, Jpeg and Tiff. For Fax-group keys the send mode decides:
        ''' Ifax offers Tiff only, Sip_Fax and IpAddressFax depend on the target model, and every
        ''' other Fax-group mode offers Pdf and Tiff. Keys in any other group get an empty list.
        ''' </summary>
        Public Shared Function GetFileFormatItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objFileFormatItemList As New ArrayList

            Select Case (objProgramKey.WhatIsMySendGroup())

                Case Device.Common.CEnumDefine.SendGroupType.Scan

                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("CompactPdf", Library.CResource.GetResource("ScanType_CompactPdf", "", "")))
                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))
                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))

                Case Device.Common.CEnumDefine.SendGroupType.Fax

                    Select Case (objProgramKey.WhatIsMySendMode())

                        Case Device.Common.CEnumDefine.SendModeType.Ifax

                            objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))

                        Case Device.Common.CEnumDefine.SendModeType.Sip_Fax,
                             Device.Common.CEnumDefine.SendModeType.IpAddressFax

                            ' Pdf for a Color target and Tiff for a Mono target; any other target
                            ' model gets no items. SetDefaultValue_ScanFax uses the same split for
                            ' these modes, writing Pdf for Color and Tiff otherwise.
                            Select Case (objProgramKey.WhatIsMyTargetModel())

                                Case Device.Common.CEnumDefine.TargetModelType.Color

                                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))

                                Case Device.Common.CEnumDefine.TargetModelType.Mono
                                    objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
                            End Select

                        Case Else
                            objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
                            objFileFormatItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))

                    End Select

            End Select

            Return objFileFormatItemList

        End Function

        ''' <summary>
        ''' Scan keys get nine document types. Every other group, Fax and Ifax included, gets only
        ''' the first four: Text, TextPhoto, Photo and LowContrastOriginal. TextPrintedPhoto, the
        ''' type SetDefaultValue_ScanFax writes, is therefore in the Scan list only.
        ''' </summary>
        Public Shared Function GetOriginalImageItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objOriginalImageItemList As New ArrayList
            If (objProgramKey.WhatIsMySendGroup() = Device.Common.CEnumDefine.SendGroupType.Scan) Then
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("TextPrintedPhoto", Library.CResource.GetResource("OriginalImage_TextPrintedPhoto", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("PrintedPhoto", Library.CResource.GetResource("OriginalImage_PrintedPhoto", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Map", Library.CResource.GetResource("OriginalImage_Map", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("GenerationCopy", Library.CResource.GetResource("OriginalImage_GenerationCopy", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("FieryScan", Library.CResource.GetResource("OriginalImage_FieryScan", "", "")))
            Else
                ' Fax & IFax
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))

            End If

            Return objOriginalImageItemList

        End Function

        ''' <summary>
        ''' FullColor and Grayscale are offered for every key; Black is added only for Scan keys.
        ''' </summary>
        Public Shared Function GetAutoColorItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objAutoColorItemList As New ArrayList

            objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("FullColor", Library.CResource.GetResource("Color_FullColor", "", "")))
            objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("Grayscale", Library.CResource.GetResource("Color_Grayscale", "", "")))

            If (objProgramKey.WhatIsMySendGroup() = Device.Common.CEnumDefine.SendGroupType.Scan) Then
                objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("Black", Library.CResource.GetResource("Color_Black", "", "")))
            End If

            Return objAutoColorItemList

        End Function

        ''' <summary>
        ''' Nine levels from D4 down through N to L4, stored as the strings 9, 6, 4, 2, 0, -2, -4,
        ''' -6 and -9. The steps are uneven (3 at each end, 2 in between), so the stored value
        ''' cannot be worked out from the item's position. For example, index 2 stores "4" and index
        ''' 7 stores "-6".
        ''' </summary>
        Public Shared Function GetDensityItemList() As ArrayList

            Dim objDensityItemList As New ArrayList

            objDensityItemList.Add(New BasicObject.CComboBoxListItem("9", Library.CResource.GetResource("Density_D4", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("6", Library.CResource.GetResource("Density_D3", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("4", Library.CResource.GetResource("Density_D2", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("2", Library.CResource.GetResource("Density_D1", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("0", Library.CResource.GetResource("Density_N", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("-2", Library.CResource.GetResource("Density_L1", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("-4", Library.CResource.GetResource("Density_L2", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("-6", Library.CResource.GetResource("Density_L3", "", "")))
            objDensityItemList.Add(New BasicObject.CComboBoxListItem("-9", Library.CResource.GetResource("Density_L4", "", "")))
            Return objDensityItemList

        End Function

        ''' <summary>
        ''' Nine items stored as -2 to 6 in steps of 1, labelled D2, D1, N and then L1 to L6. The
        ''' range is not centred on zero, so 0 is the third item, not the middle one.
        ''' </summary>
        Public Shared Function GetBackDensityItemList() As ArrayList

            Dim objBackDensityItemList As New ArrayList

            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("-2", Library.CResource.GetResource("BackDensity_D2", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("-1", Library.CResource.GetResource("BackDensity_D1", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("0", Library.CResource.GetResource("BackDensity_N", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("1", Library.CResource.GetResource("BackDensity_L1", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("2", Library.CResource.GetResource("BackDensity_L2", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("3", Library.CResource.GetResource("BackDensity_L3", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("4", Library.CResource.GetResource("BackDensity_L4", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("5", Library.CResource.GetResource("BackDensity_L5", "", "")))
            objBackDensityItemList.Add(New BasicObject.CComboBoxListItem("6", Library.CResource.GetResource("BackDensity_L6", "", "")))
            Return objBackDensityItemList

        End Function

        ''' <summary>
        ''' Nine items stored as -4 to 4 in steps of 1. It reuses the BackDensity label keys, so the
        ''' values -2 to 4 show the same text as in GetBackDensityItemList, and -4 and -3 use the D4
        ''' and D3 keys.
        ''' </summary>
        Public Shared Function GetColorGroundRemovalItemList() As ArrayList

            Dim objColorGroundRemovalItemList As New ArrayList

            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("-4", Library.CResource.GetResource("BackDensity_D4", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("-3", Library.CResource.GetResource("BackDensity_D3", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("-2", Library.CResource.GetResource("BackDensity_D2", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("-1", Library.CResource.GetResource("BackDensity_D1", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("0", Library.CResource.GetResource("BackDensity_N", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("1", Library.CResource.GetResource("BackDensity_L1", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("2", Library.CResource.GetResource("BackDensity_L2", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("3", Library.CResource.GetResource("BackDensity_L3", "", "")))
            objColorGroundRemovalItemList.Add(New BasicObject.CComboBoxListItem("4", Library.CResource.GetResource("BackDensity_L4", "", "")))
            Return objColorGroundRemovalItemList

        End Function

        ''' <summary>
        ''' Nineteen items stored as -9 to 9 in steps of 1, with labels M9 to M1, 0 and P1 to P9.
        ''' The digit in each label equals the absolute stored value, and 0 sits at index 9.
        ''' </summary>
        Public Shared Function GetBrightnessItemList() As ArrayList

            Dim objBrightnessItemList As New ArrayList

            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-9", Library.CResource.GetResource("Brightness_M9", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-8", Library.CResource.GetResource("Brightness_M8", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-7", Library.CResource.GetResource("Brightness_M7", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-6", Library.CResource.GetResource("Brightness_M6", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-5", Library.CResource.GetResource("Brightness_M5", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-4", Library.CResource.GetResource("Brightness_M4", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-3", Library.CResource.GetResource("Brightness_M3", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-2", Library.CResource.GetResource("Brightness_M2", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("-1", Library.CResource.GetResource("Brightness_M1", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("0", Library.CResource.GetResource("Brightness_0", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("1", Library.CResource.GetResource("Brightness_P1", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("2", Library.CResource.GetResource("Brightness_P2", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("3", Library.CResource.GetResource("Brightness_P3", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("4", Library.CResource.GetResource("Brightness_P4", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("5", Library.CResource.GetResource("Brightness_P5", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("6", Library.CResource.GetResource("Brightness_P6", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("7", Library.CResource.GetResource("Brightness_P7", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("8", Library.CResource.GetResource("Brightness_P8", "", "")))
            objBrightnessItemList.Add(New BasicObject.CComboBoxListItem("9", Library.CResource.GetResource("Brightness_P9", "", "")))
            Return objBrightnessItemList

        End Function

        ''' <summary>
        ''' Seven items stored in steps of 3 from -9 to 9, while the labels count in steps of 1 from
        ''' M3 to P3. For example, the P2 label stores 6 and the M1 label stores -3.
        ''' </summary>
        Public Shared Function GetSharpnessItemList() As ArrayList

            Dim objSharpnessItemList As New ArrayList

            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("-9", Library.CResource.GetResource("Sharpness_M3", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("-6", Library.CResource.GetResource("Sharpness_M2", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("-3", Library.CResource.GetResource("Sharpness_M1", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("0", Library.CResource.GetResource("Sharpness_0", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("3", Library.CResource.GetResource("Sharpness_P1", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("6", Library.CResource.GetResource("Sharpness_P2", "", "")))
            objSharpnessItemList.Add(New BasicObject.CComboBoxListItem("9", Library.CResource.GetResource("Sharpness_P3", "", "")))
            Return objSharpnessItemList

        End Function

        ''' <summary>
        ''' Only Level1 and Level3 are offered; the list has no Level2 item.
        ''' </summary>
        Public Shared Function GetEncipherLevelItemList() As ArrayList

            Dim objEncipherLevelItemList As New ArrayList

            objEncipherLevelItemList.Add(New BasicObject.CComboBoxListItem("Level1", Library.CResource.GetResource("EncipherLevel_Level1", "", "")))
            objEncipherLevelItemList.Add(New BasicObject.CComboBoxListItem("Level3", Library.CResource.GetResource("EncipherLevel_Level3", "", "")))

            Return objEncipherLevelItemList

        End Function

        ''' <summary>
        ''' Offers Type1, Type2, Type3 and Type5; the list has no Type4 item.
        ''' </summary>
        Public Shared Function GetPermitChangeLevelItemList() As ArrayList

            Dim objPermitChangeLevelItemList As New ArrayList

            objPermitChangeLevelItemList.Add(New BasicObject.CComboBoxListItem("Type1", Library.CResource.GetResource("PermitChangeLevel_Type1", "", "")))
            objPermitChangeLevelItemList.Add(New BasicObject.CComboBoxListItem("Type2", Library.CResource.GetResource("PermitChangeLevel_Type2", "", "")))
            objPermitChangeLevelItemList.Add(New BasicObject.CComboBoxListItem("Type3", Library.CResource.GetResource("PermitChangeLevel_Type3", "", "")))
            objPermitChangeLevelItemList.Add(New BasicObject.CComboBoxListItem("Type5", Library.CResource.GetResource("PermitChangeLevel_Type5", "", "")))

            Return (objPermitChangeLevelItemList)

        End Function

        ''' <summary>
        ''' The items run Date1, Date4, Date2, Date5, Date3, so a combo index does not match the
        ''' number in the stored value. Index 1 stores Date4, and index 4 stores Date3.
        ''' </summary>
        Public Shared Function GetDateStampComDateTypeItemList() As ArrayList

            Dim objDateStampComDateTypeItemList As New ArrayList

            objDateStampComDateTypeItemList.Add(New BasicObject.CComboBoxListItem("Date1", Library.CResource.GetResource("DateStampComDateType1", "", "")))
            objDateStampComDateTypeItemList.Add(New BasicObject.CComboBoxListItem("Date4", Library.CResource.GetResource("DateStampComDateType4", "", "")))
            objDateStampComDateTypeItemList.Add(New BasicObject.CComboBoxListItem("Date2", Library.CResource.GetResource("DateStampComDateType2", "", "")))
            objDateStampComDateTypeItemList.Add(New BasicObject.CComboBoxListItem("Date5", Library.CResource.GetResource("DateStampComDateType5", "", "")))
            objDateStampComDateTypeItemList.Add(New BasicObject.CComboBoxListItem("Date3", Library.CResource.GetResource("DateStampComDateType3", "", "")))

            Return (objDateStampComDateTypeItemList)

        End Function
        ''' <summary>
        ''' Off comes first, then Time1 and Time2.
        ''' </summary>
        Public Shared Function GetDateStampComTimeTypeItemList() As ArrayList

            Dim objDateStampComTimeTypeItemList As New ArrayList

            objDateStampComTimeTypeItemList.Add(New BasicObject.CComboBoxListItem("Off", Library.CResource.GetResource("DateStampComTimeTypeOff", "", "")))
            objDateStampComTimeTypeItemList.Add(New BasicObject.CComboBoxListItem("Time1", Library.CResource.GetResource("DateStampComTimeType1", "", "")))
            objDateStampComTimeTypeItemList.Add(New BasicObject.CComboBoxListItem("Time2", Library.CResource.GetResource("DateStampComTimeType2", "", "")))

            Return (objDateStampComTimeTypeItemList)

        End Function

        ''' <summary>
        ''' Stores the Boolean values as Convert.ToString gives them, "False" first and then "True".
        ''' Code that reads the setting back must compare against the same text.
        ''' </summary>
        Public Shared Function GetDateStampOnly1stPageItemList() As ArrayList

            Dim objDateStampOnly1stPageItemList As New ArrayList

            objDateStampOnly1stPageItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampOnly1stPage_False", "", "")))
            objDateStampOnly1stPageItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("DateStampOnly1stPage_True", "", "")))

            Return (objDateStampOnly1stPageItemList)

        End Function

        ''' <summary>
        ''' Seven colours, each stored under its English name: Black, Red, Blue, Green, Yellow, Cyan
        ''' and Magenta.
        ''' </summary>
        Public Shared Function GetDateStampComColorTypeItemList() As ArrayList

            Dim objDateStampComColorTypeItemList As New ArrayList

            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Black", Library.CResource.GetResource("DateStampComColorBlack", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Red", Library.CResource.GetResource("DateStampComColorRed", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Blue", Library.CResource.GetResource("DateStampComColorBlue", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Green", Library.CResource.GetResource("DateStampComColorGreen", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Yellow", Library.CResource.GetResource("DateStampComColorYellow", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Cyan", Library.CResource.GetResource("DateStampComColorCyan", "", "")))
            objDateStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Magenta", Library.CResource.GetResource("DateStampComColorMagenta", "", "")))

            Return (objDateStampComColorTypeItemList)

        End Function

        ''' <summary>
        ''' Four sizes, stored as Point8, Point10, Point12 and Point14.
        ''' </summary>
        Public Shared Function GetDateStampCharacterSizeItemList() As ArrayList

            Dim objDateStampCharacterSizeItemList As New ArrayList

            objDateStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point8", Library.CResource.GetResource("DateStampComCharacterSizePoint8", "", "")))
            objDateStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point10", Library.CResource.GetResource("DateStampComCharacterSizePoint10", "", "")))
            objDateStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point12", Library.CResource.GetResource("DateStampComCharacterSizePoint12", "", "")))
            objDateStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point14", Library.CResource.GetResource("DateStampComCharacterSizePoint14", "", "")))

            Return (objDateStampCharacterSizeItemList)

        End Function

        ''' <summary>
        ''' The stored values are Serif and SunSerif in both branches; MarketArea only picks the
        ''' display text. The match is the exact, case-sensitive text "Japan", so any other value,
        ''' "japan" included, gets the other labels. A Nothing MarketArea throws because Equals is
        ''' called on it. The labels come from the PageStamp resource keys, which
        ''' GetPageStampCharacterTypeItemList also uses.
        ''' </summary>
        Public Shared Function GetDateStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList

            Dim objDateStampCharacterTypeItemList As New ArrayList

            If (MarketArea.Equals("Japan") = True) Then
                objDateStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Japan", "", "")))
                objDateStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Japan", "", "")))
            Else
                objDateStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Abroad", "", "")))
                objDateStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad", "", "")))
            End If

            Return (objDateStampCharacterTypeItemList)

        End Function


        ''' <summary>
        ''' Nine positions on a 3x3 grid, listed row by row from LeftTop to RightBottom.
        ''' </summary>
        Public Shared Function GetDateStampPositionItemList() As ArrayList

            Dim objDateStampPositionItemList As New ArrayList

            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftTop", Library.CResource.GetResource("DateStampComPositionLeftTop", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterTop", Library.CResource.GetResource("DateStampComPositionCenterTop", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightTop", Library.CResource.GetResource("DateStampComPositionRightTop", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("DateStampComPositionLeftCenter", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("DateStampComPositionCenterCenter", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightCenter", Library.CResource.GetResource("DateStampComPositionRightCenter", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("DateStampComPositionLeftBottom", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("DateStampComPositionCenterBottom", "", "")))
            objDateStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightBottom", Library.CResource.GetResource("DateStampComPositionRightBottom", "", "")))

            Return (objDateStampPositionItemList)

        End Function

        ''' <summary>
        ''' The first item is stored as the text "False" and carries the None label; Left and Right
        ''' follow.
        ''' </summary>
        Public Shared Function GetDateStampHorizontalDirectionItemList() As ArrayList

            Dim objDateStampHorizontalDirectionItemList As New ArrayList

            objDateStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampComHorizontalDirectionNone", "", "")))
            objDateStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Left", Library.CResource.GetResource("DateStampComHorizontalDirectionLeft", "", "")))
            objDateStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Right", Library.CResource.GetResource("DateStampComHorizontalDirectionRight", "", "")))

            Return (objDateStampHorizontalDirectionItemList)

        End Function

        ''' <summary>
        ''' As in the horizontal list, the None item is stored as "False"; Top and Bottom follow.
        ''' </summary>
        Public Shared Function GetDateStampVerticalDirectionItemList() As ArrayList

            Dim objDateStampVerticalDirectionItemList As New ArrayList

            objDateStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampComVerticalDirectionNone", "", "")))
            objDateStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Top", Library.CResource.GetResource("DateStampComVerticalDirectionTop", "", "")))
            objDateStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Bottom", Library.CResource.GetResource("DateStampComHorizontalDirectionBottom", "", "")))

            Return (objDateStampVerticalDirectionItemList)

        End Function

        ''' <summary>
        ''' Two items, stored as "False" with the StartPage label and "True" with the StartChapter
        ''' label.
        ''' </summary>
        Public Shared Function GetPageStampStartPrintItemList() As ArrayList

            Dim objPageStampStartPrintItemList As New ArrayList

            objPageStampStartPrintItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampStartPage", "", "")))
            objPageStampStartPrintItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("PageStampStartChapter", "", "")))

            Return (objPageStampStartPrintItemList)

        End Function

        ''' <summary>
        ''' Uses the same interleaved order as the date types: Page1, Page4, Page2, Page5, Page3. So
        ''' index 3 stores Page5.
        ''' </summary>
        Public Shared Function GetPageStampTypeItemList() As ArrayList

            Dim objPageStampTypeItemList As New ArrayList

            objPageStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Page1", Library.CResource.GetResource("PageStampComDatePage1", "", "")))
            objPageStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Page4", Library.CResource.GetResource("PageStampComDatePage4", "", "")))
            objPageStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Page2", Library.CResource.GetResource("PageStampComDatePage2", "", "")))
            objPageStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Page5", Library.CResource.GetResource("PageStampComDatePage5", "", "")))
            objPageStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Page3", Library.CResource.GetResource("PageStampComDatePage3", "", "")))

            Return (objPageStampTypeItemList)

        End Function

        ''' <summary>
        ''' Three cover choices, stored as On, FrontOff and None.
        ''' </summary>
        Public Shared Function GetPageStampCoverItemList() As ArrayList

            Dim objPageStampCoverItemList As New ArrayList

            objPageStampCoverItemList.Add(New BasicObject.CComboBoxListItem("On", Library.CResource.GetResource("PageStampComStampCoverOn", "", "")))
            objPageStampCoverItemList.Add(New BasicObject.CComboBoxListItem("FrontOff", Library.CResource.GetResource("PageStampComStampCoverFrontOff", "", "")))
            objPageStampCoverItemList.Add(New BasicObject.CComboBoxListItem("None", Library.CResource.GetResource("PageStampComStampCoverNone", "", "")))

            Return (objPageStampCoverItemList)

        End Function

        ''' <summary>
        ''' Three choices, stored as On, Off and Skip.
        ''' </summary>
        Public Shared Function GetPageStampCopyInsertItemList() As ArrayList

            Dim objPageStampCopyInsertItemList As New ArrayList

            objPageStampCopyInsertItemList.Add(New BasicObject.CComboBoxListItem("On", Library.CResource.GetResource("PageStampComStampCopyInsertOn", "", "")))
            objPageStampCopyInsertItemList.Add(New BasicObject.CComboBoxListItem("Off", Library.CResource.GetResource("PageStampComStampCopyInsertOff", "", "")))
            objPageStampCopyInsertItemList.Add(New BasicObject.CComboBoxListItem("Skip", Library.CResource.GetResource("PageStampComStampCopyInsertSkip", "", "")))

            Return (objPageStampCopyInsertItemList)

        End Function

        ''' <summary>
        ''' The same seven stored colour values as the date stamp list, with PageStamp label keys.
        ''' </summary>
        Public Shared Function GetPageStampComColorTypeItemList() As ArrayList

            Dim objPageStampComColorTypeItemList As New ArrayList

            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Black", Library.CResource.GetResource("PageStampComColorBlack", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Red", Library.CResource.GetResource("PageStampComColorRed", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Blue", Library.CResource.GetResource("PageStampComColorBlue", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Green", Library.CResource.GetResource("PageStampComColorGreen", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Yellow", Library.CResource.GetResource("PageStampComColorYellow", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Cyan", Library.CResource.GetResource("PageStampComColorCyan", "", "")))
            objPageStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Magenta", Library.CResource.GetResource("PageStampComColorMagenta", "", "")))

            Return (objPageStampComColorTypeItemList)

        End Function

        ''' <summary>
        ''' The same four point-size values as GetDateStampCharacterSizeItemList, with PageStamp
        ''' label keys.
        ''' </summary>
        Public Shared Function GetPageStampCharacterSizeItemList() As ArrayList

            Dim objPageStampCharacterSizeItemList As New ArrayList

            objPageStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point8", Library.CResource.GetResource("PageStampComCharacterSizePoint8", "", "")))
            objPageStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point10", Library.CResource.GetResource("PageStampComCharacterSizePoint10", "", "")))
            objPageStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point12", Library.CResource.GetResource("PageStampComCharacterSizePoint12", "", "")))
            objPageStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Point14", Library.CResource.GetResource("PageStampComCharacterSizePoint14", "", "")))

            Return (objPageStampCharacterSizeItemList)

        End Function

        ''' <summary>
        ''' Identical to GetDateStampCharacterTypeItemList, including the case-sensitive "Japan"
        ''' test and the exception when MarketArea is Nothing.
        ''' </summary>
        Public Shared Function GetPageStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList

            Dim objPageStampCharacterTypeItemList As New ArrayList

            If (MarketArea.Equals("Japan") = True) Then
                objPageStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Japan", "", "")))
                objPageStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Japan", "", "")))
            Else
                objPageStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Abroad", "", "")))
                objPageStampCharacterTypeItemList.Add(New BasicObject.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad", "", "")))
            End If

            Return (objPageStampCharacterTypeItemList)

        End Function


        ''' <summary>
        ''' The same 3x3 position values as the date stamp list, with PageStamp label keys.
        ''' </summary>
        Public Shared Function GetPageStampPositionItemList() As ArrayList

            Dim objPageStampPositionItemList As New ArrayList

            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftTop", Library.CResource.GetResource("PageStampComPositionLeftTop", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterTop", Library.CResource.GetResource("PageStampComPositionCenterTop", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightTop", Library.CResource.GetResource("PageStampComPositionRightTop", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("PageStampComPositionLeftCenter", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("PageStampComPositionCenterCenter", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightCenter", Library.CResource.GetResource("PageStampComPositionRightCenter", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("PageStampComPositionLeftBottom", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("PageStampComPositionCenterBottom", "", "")))
            objPageStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightBottom", Library.CResource.GetResource("PageStampComPositionRightBottom", "", "")))

            Return (objPageStampPositionItemList)

        End Function

        ''' <summary>
        ''' None is stored as "False", then Left and Right.
        ''' </summary>
        Public Shared Function GetPageStampHorizontalDirectionItemList() As ArrayList

            Dim objPageStampHorizontalDirectionItemList As New ArrayList

            objPageStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampComHorizontalDirectionNone", "", "")))
            objPageStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Left", Library.CResource.GetResource("PageStampComHorizontalDirectionLeft", "", "")))
            objPageStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Right", Library.CResource.GetResource("PageStampComHorizontalDirectionRight", "", "")))

            Return (objPageStampHorizontalDirectionItemList)

        End Function

        ''' <summary>
        ''' None is stored as "False", then Top and Bottom.
        ''' </summary>
        Public Shared Function GetPageStampVerticalDirectionItemList() As ArrayList

            Dim objPageStampVerticalDirectionItemList As New ArrayList

            objPageStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampComVerticalDirectionNone", "", "")))
            objPageStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Top", Library.CResource.GetResource("PageStampComVerticalDirectionTop", "", "")))
            objPageStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Bottom", Library.CResource.GetResource("PageStampComHorizontalDirectionBottom", "", "")))

            Return (objPageStampVerticalDirectionItemList)

        End Function

        ''' <summary>
        ''' Eight fixed stamps, Stamp1 to Stamp8, in numeric order.
        ''' </summary>
        Public Shared Function GetStampTypeItemList() As ArrayList

            Dim objStampTypeItemList As New ArrayList

            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp1", Library.CResource.GetResource("StampComStampTypeStamp1", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp2", Library.CResource.GetResource("StampComStampTypeStamp2", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp3", Library.CResource.GetResource("StampComStampTypeStamp3", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp4", Library.CResource.GetResource("StampComStampTypeStamp4", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp5", Library.CResource.GetResource("StampComStampTypeStamp5", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp6", Library.CResource.GetResource("StampComStampTypeStamp6", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp7", Library.CResource.GetResource("StampComStampTypeStamp7", "", "")))
            objStampTypeItemList.Add(New BasicObject.CComboBoxListItem("Stamp8", Library.CResource.GetResource("StampComStampTypeStamp8", "", "")))

            Return (objStampTypeItemList)

        End Function

        ''' <summary>
        ''' The same seven colour values as the date and page stamp colour lists.
        ''' </summary>
        Public Shared Function GetStampComColorTypeItemList() As ArrayList

            Dim objStampComColorTypeItemList As New ArrayList

            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Black", Library.CResource.GetResource("StampComColorBlack", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Red", Library.CResource.GetResource("StampComColorRed", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Blue", Library.CResource.GetResource("StampComColorBlue", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Green", Library.CResource.GetResource("StampComColorGreen", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Yellow", Library.CResource.GetResource("StampComColorYellow", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Cyan", Library.CResource.GetResource("StampComColorCyan", "", "")))
            objStampComColorTypeItemList.Add(New BasicObject.CComboBoxListItem("Magenta", Library.CResource.GetResource("StampComColorMagenta", "", "")))

            Return (objStampComColorTypeItemList)

        End Function
        ''' <summary>
        ''' Stores "False" then "True", like the date stamp first-page list.
        ''' </summary>
        Public Shared Function GetStampOnly1stPageItemList() As ArrayList

            Dim objStampOnly1stPageItemList As New ArrayList

            objStampOnly1stPageItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampOnly1stPage_False", "", "")))
            objStampOnly1stPageItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("StampOnly1stPage_True", "", "")))

            Return (objStampOnly1stPageItemList)

        End Function

        ''' <summary>
        ''' Only two sizes, Large and Small, unlike the point sizes of the date and page stamps.
        ''' </summary>
        Public Shared Function GetStampCharacterSizeItemList() As ArrayList

            Dim objStampCharacterSizeItemList As New ArrayList

            objStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Large", Library.CResource.GetResource("StampComCharacterSizeLarge", "", "")))
            objStampCharacterSizeItemList.Add(New BasicObject.CComboBoxListItem("Small", Library.CResource.GetResource("StampComCharacterSizeSmall", "", "")))

            Return (objStampCharacterSizeItemList)

        End Function

        ''' <summary>
        ''' The same 3x3 position values as the date and page stamp lists, with Stamp label keys.
        ''' </summary>
        Public Shared Function GetStampPositionItemList() As ArrayList

            Dim objStampPositionItemList As New ArrayList

            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftTop", Library.CResource.GetResource("StampComPositionLeftTop", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterTop", Library.CResource.GetResource("StampComPositionCenterTop", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightTop", Library.CResource.GetResource("StampComPositionRightTop", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("StampComPositionLeftCenter", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("StampComPositionCenterCenter", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightCenter", Library.CResource.GetResource("StampComPositionRightCenter", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("StampComPositionLeftBottom", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("StampComPositionCenterBottom", "", "")))
            objStampPositionItemList.Add(New BasicObject.CComboBoxListItem("RightBottom", Library.CResource.GetResource("StampComPositionRightBottom", "", "")))

            Return (objStampPositionItemList)

        End Function

        ''' <summary>
        ''' None is stored as "False", then Left and Right.
        ''' </summary>
        Public Shared Function GetStampHorizontalDirectionItemList() As ArrayList

            Dim objStampHorizontalDirectionItemList As New ArrayList

            objStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampComHorizontalDirectionNone", "", "")))
            objStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Left", Library.CResource.GetResource("StampComHorizontalDirectionLeft", "", "")))
            objStampHorizontalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Right", Library.CResource.GetResource("StampComHorizontalDirectionRight", "", "")))

            Return (objStampHorizontalDirectionItemList)

        End Function

        ''' <summary>
        ''' None is stored as "False", then Top and Bottom.
        ''' </summary>
        Public Shared Function GetStampVerticalDirectionItemList() As ArrayList

            Dim objStampVerticalDirectionItemList As New ArrayList

            objStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampComVerticalDirectionNone", "", "")))
            objStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Top", Library.CResource.GetResource("StampComVerticalDirectionTop", "", "")))
            objStampVerticalDirectionItemList.Add(New BasicObject.CComboBoxListItem("Bottom", Library.CResource.GetResource("StampComHorizontalDirectionBottom", "", "")))

            Return (objStampVerticalDirectionItemList)

        End Function

        ''' <summary>
        ''' FixedStamp is always offered. UserStamp is added only when IsEntriedUserStamp is True,
        ''' so the list has one item when the flag is False and two when it is True.
        ''' </summary>
        Public Shared Function GetStampTypeSelectItemList(ByVal IsEntriedUserStamp As Boolean) As ArrayList

            Dim objStampTypeSelectItemList As New ArrayList

            objStampTypeSelectItemList.Add(New BasicObject.CComboBoxListItem("FixedStamp", Library.CResource.GetResource("StampTypeSelectFixedStamp", "", "")))

            If (IsEntriedUserStamp = True) Then
                objStampTypeSelectItemList.Add(New BasicObject.CComboBoxListItem("UserStamp", Library.CResource.GetResource("StampTypeSelectUserStamp", "", "")))
            End If

            Return (objStampTypeSelectItemList)

        End Function

        ''' <summary>
        ''' Lists only stamp files whose Entry text is "true", ignoring case. Each item stores
        ''' DownloadFileID and shows the ID and name joined by " | ". For example, ID 3 and name
        ''' Logo give the text "3 | Logo". Files that fail the test are skipped, so the list can be
        ''' empty.
        ''' </summary>
        Public Shared Function GetRegistStampItemList(ByVal objFileListStamp As Device.AdminSetting.Permanent.CFileListStamp) As ArrayList

            Dim objRegistStampItemList As New ArrayList


            Dim j As Integer
            For j = 0 To objFileListStamp.RegistFileStampList.Count - 1
                ' Convert.ToString(True).ToLower gives "true", so this is a case-insensitive match
                ' on that exact text. " true" with a space does not match, although
                ' ChkEntryUserStamp's Convert.ToBoolean would accept it.
                If (objFileListStamp.RegistFileStampList(j).Entry.ToLower = Convert.ToString(True).ToLower) Then
                    Dim strName As String = objFileListStamp.RegistFileStampList(j).DownloadFileID + " | " + objFileListStamp.RegistFileStampList(j).Name
                    objRegistStampItemList.Add(New BasicObject.CComboBoxListItem(objFileListStamp.RegistFileStampList(j).DownloadFileID, strName))
                End If
            Next

            Return objRegistStampItemList

        End Function

        ''' <summary>
        ''' MixedSameWidth always comes first. ZFold needs a device that is not A4. LongOrigin is
        ''' offered for every send mode except Fax, where it is withheld on Mpc_CX and Mpc models.
        ''' Example: an A4 Mpc device with a Fax-mode key gets only MixedSameWidth.
        ''' </summary>
        Public Shared Function GetSpecialOriginItemList(ByVal objProgramKey As Device.Address.CProgramKey, ByVal myDeviceInfo As CDevice) As ArrayList
            Dim objSpecialOriginItemList As New ArrayList

            ' The model type is read once here and used only by the Fax test further down.
            Dim myDeviceModel As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType()

            objSpecialOriginItemList.Add(New BasicObject.CComboBoxListItem("MixedSameWidth", Library.CResource.GetResource("SpacialOrigin_MixedSameWidth", "", "")))


            ' MixedDiffWidth is withheld on A4 devices and on Deneb, every HeliosRENNEVO variant,
            ' Falcon and FalconBK devices.
            If (Not myDeviceInfo.IsA4Device) And (Not myDeviceInfo.IsDenebDevice) AndAlso (Not myDeviceInfo.IsHeliosRENNEVO_Device) AndAlso (Not myDeviceInfo.IsHeliosRENNEVO_Other_Device) AndAlso (Not myDeviceInfo.IsHeliosRENNEVO_Chinese_Device) AndAlso (Not myDeviceInfo.IsFalconDevice) AndAlso (Not myDeviceInfo.IsFalconBKDevice) Then
                objSpecialOriginItemList.Add(New BasicObject.CComboBoxListItem("MixedDiffWidth", Library.CResource.GetResource("SpacialOrigin_MixedDiffWidth", "", "")))
            End If


            ' ZFold depends only on the A4 flag, unlike the longer device test for MixedDiffWidth
            ' above.
            If (Not myDeviceInfo.IsA4Device) Then
                objSpecialOriginItemList.Add(New BasicObject.CComboBoxListItem("ZFold", Library.CResource.GetResource("SpacialOrigin_Zfold", "", "")))
            End If

            If (objProgramKey.WhatIsMySendMode() = Device.Common.CEnumDefine.SendModeType.Fax) Then
                If (myDeviceModel <> CDevice.DeviceModelType.Mpc_CX) Then
                    If (myDeviceModel <> CDevice.DeviceModelType.Mpc) Then
                        objSpecialOriginItemList.Add(New BasicObject.CComboBoxListItem("LongOrigin", Library.CResource.GetResource("SpacialOrigin_LongOrigin", "", "")))
                    End If
                End If
            Else

                ' Every send mode other than Fax, None included, gets LongOrigin with no model
                ' test.
                objSpecialOriginItemList.Add(New BasicObject.CComboBoxListItem("LongOrigin", Library.CResource.GetResource("SpacialOrigin_LongOrigin", "", "")))

            End If
            Return objSpecialOriginItemList
        End Function

        ''' <summary>
        ''' Builds resolution choices from the key's stored FileFormat, compared as exact,
        ''' case-sensitive text. 200 and 300 dpi are always offered; whether 400 and 600 dpi are
        ''' added depends on the format. CompactPdf needs a model other than Mpc and Mpc_CX together
        ''' with IsFileTypeNoLicence, OfficeOpenXml needs IsFileTypeNoLicence alone, and any other
        ''' format always gets them. Example: CompactPdf on an Mpc model gives two items, and Jpeg
        ''' on the same model gives four.
        ''' </summary>
        Public Shared Function GetResolutionMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey, ByVal myDeviceInfo As CDevice) As ArrayList

            Dim objResolutionItemList As New ArrayList
            Dim FileFormat As String = objProgramKey.ScanConfiguration.FileFormat
            Dim myDeviceModel As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType()

            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200_Mosel", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300_Mosel", "", "")))


            If FileFormat.Equals("CompactPdf") Then
                Dim IsMpcModelName As Boolean = myDeviceModel = CDevice.DeviceModelType.Mpc Or myDeviceModel = CDevice.DeviceModelType.Mpc_CX
                Dim IsFileTypeNoLicence As Boolean = myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence
                ' Not binds tighter than And in Visual Basic, so this reads (Not IsMpcModelName)
                ' And IsFileTypeNoLicence.
                If Not IsMpcModelName And IsFileTypeNoLicence Then
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
                End If
                ' Returning here keeps CompactPdf out of the Else branch below, which would add
                ' 400 and 600 dpi without any licence or model test.
                Return objResolutionItemList
            End If

            ' OfficeOpenXml needs only the licence flag and ignores the model, so an Mpc model
            ' with the flag gets four items.
            If FileFormat.Equals("OfficeOpenXml") Then
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence Then
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
                End If
            Else
                objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
            Return objResolutionItemList

        End Function


        ''' <summary>
        ''' Follows the same rules as the overload above, but the format comes from myFileFormat
        ''' instead of the key's ScanConfiguration. This lets a caller build the list for a format
        ''' that is not yet stored in the key.
        ''' </summary>
        Public Shared Function GetResolutionMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey, ByVal myDeviceInfo As CDevice, ByVal myFileFormat As String) As ArrayList

            Dim objResolutionItemList As New ArrayList
            Dim myDeviceModel As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType()

            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200_Mosel", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300_Mosel", "", "")))


            ' Equals is called on myFileFormat, so Nothing throws. An empty string falls through
            ' to the Else branch and gets all four resolutions.
            If myFileFormat.Equals("CompactPdf") Then
                Dim IsMpcModelName As Boolean = myDeviceModel = CDevice.DeviceModelType.Mpc Or myDeviceModel = CDevice.DeviceModelType.Mpc_CX
                Dim IsFileTypeNoLicence As Boolean = myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence
                If Not IsMpcModelName And IsFileTypeNoLicence Then
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
                End If
                Return objResolutionItemList
            End If

            If myFileFormat.Equals("OfficeOpenXml") Then
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence Then
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                    objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
                End If
            Else
                objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
            Return objResolutionItemList

        End Function

        ''' <summary>
        ''' Four fax resolutions with the same stored values as the Fax branch of
        ''' GetResolutionItemList but with ScanType_Dpi label keys.
        ''' </summary>
        Public Shared Function GetFaxResolutionMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList
            Dim objResolutionItemList As ArrayList
            objResolutionItemList = New ArrayList
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Normal", Library.CResource.GetResource("ScanType_Dpi_Normal", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("Fine", Library.CResource.GetResource("ScanType_Dpi_Fine", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("SuperFine", Library.CResource.GetResource("ScanType_Dpi_SuperFine", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("UltraSuperFine", Library.CResource.GetResource("ScanType_Dpi_UltraSuperFine", "", "")))
            Return objResolutionItemList
        End Function

        ''' <summary>
        ''' Seven document types are always listed. Custom is added only when the device supports a
        ''' custom document mode, FieryScan only when the key already holds FieryScan, and
        ''' SimpleBinary always comes last, giving 8 to 10 items. FieryScan thus stays selectable
        ''' for a key that already has it but is not offered to other keys. The key's
        ''' OriginalImage.Type must not be Nothing, because Equals is called on it.
        ''' </summary>
        Public Shared Function GetOriginalImageMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey, ByVal IsSupportCustomDocumentMode As Boolean) As ArrayList

            Dim objOriginalImageItemList As New ArrayList
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("TextPrintedPhoto", Library.CResource.GetResource("OriginalImage_TextPrintedPhoto", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("PrintedPhoto", Library.CResource.GetResource("OriginalImage_PrintedPhoto", "", "")))
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("GenerationCopy", Library.CResource.GetResource("OriginalImage_GenerationCopy", "", "")))

            'Check if CustomDocumentMode is Supported by the Device.
            If IsSupportCustomDocumentMode = True Then
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("Custom", Library.CResource.GetResource("OriginalImage_Custom", "", "")))
            End If

            If objProgramKey.ScanConfiguration.OriginalImage.Type.Equals("FieryScan") Then
                objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("FieryScan", Library.CResource.GetResource("OriginalImage_FieryScan", "", "")))
            End If
            objOriginalImageItemList.Add(New BasicObject.CComboBoxListItem("SimpleBinary", Library.CResource.GetResource("OriginalImage_SimpleBinary", "", "")))
            Return objOriginalImageItemList

        End Function

        ''' <summary>
        ''' Offers FullColor, Grayscale and Black for every key, without the Scan-only rule for
        ''' Black that GetAutoColorItemList applies.
        ''' </summary>
        Public Shared Function GetAutoColorMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objAutoColorItemList As ArrayList
            objAutoColorItemList = New ArrayList
            objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("FullColor", Library.CResource.GetResource("Color_FullColor", "", "")))
            objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("Grayscale", Library.CResource.GetResource("Color_Grayscale", "", "")))
            objAutoColorItemList.Add(New BasicObject.CComboBoxListItem("Black", Library.CResource.GetResource("Color_Black", "", "")))
            Return objAutoColorItemList

        End Function

        ''' <summary>
        ''' Starts with Pdf, CompactPdf, Jpeg and Tiff. Xps is added when the model is neither Mpc
        ''' nor Mpc_CX and IsFileTypeNoLicence is set, and CompactXps under the same test plus
        ''' isCompactXPS. OfficeOpenXml is always added, Docx and Xlsx only when IsHighiyEfficient
        ''' is set on a ConnectService model, and Ofd when the device supports it. The list holds 5
        ''' items at least and 10 at most.
        ''' </summary>
        Public Shared Function GetFileFormatMoselItemList(ByVal objProgramKey As Device.Address.CProgramKey, ByVal isCompactXPS As Boolean, ByVal IsHighiyEfficient As Boolean, ByVal myDeviceInfo As CDevice) As ArrayList

            Dim objFileFormatMoselItemList As New ArrayList

            Dim myDeviceModel As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType()

            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("CompactPdf", Library.CResource.GetResource("ScanType_CompactPdf", "", "")))
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))

            ' These are non-short-circuit And operators, so the licence flag is read through
            ' DeviceData even when the model test has already failed.
            If (myDeviceModel <> CDevice.DeviceModelType.Mpc) And (myDeviceModel <> CDevice.DeviceModelType.Mpc_CX) And (myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True) Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Xps", Library.CResource.GetResource("ScanFaxType_Xps", "", "")))
            End If
            ' CompactXps repeats the Xps model and licence test, so it never appears without Xps.
            If isCompactXPS = True Then
                If (myDeviceModel <> CDevice.DeviceModelType.Mpc) And (myDeviceModel <> CDevice.DeviceModelType.Mpc_CX) And (myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True) Then
                    objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("CompactXps", Library.CResource.GetResource("ScanFaxType_Compact_Xps", "", "")))
                End If
            End If
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("OfficeOpenXml", Library.CResource.GetResource("ScanFaxType_OfficeOpenXml", "", "")))
            ' Docx and Xlsx need both the IsHighiyEfficient flag and the ConnectService model;
            ' either one alone adds nothing.
            If (IsHighiyEfficient = True AndAlso myDeviceModel = CDevice.DeviceModelType.ConnectService) Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Docx", Library.CResource.GetResource("ScanFaxType_Docx", "", "")))
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Xlsx", Library.CResource.GetResource("ScanFaxType_Xlsx", "", "")))
            End If
            ' Ofd depends only on the device's IsOfdSupport flag, whatever the model.
            If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsOfdSupport Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Ofd", Library.CResource.GetResource("ScanType_Ofd", "", "")))
            End If

            Return objFileFormatMoselItemList

        End Function

        ''' <summary>
        ''' Follows the same rules as GetFileFormatMoselItemList but never lists CompactPdf, so it
        ''' returns 4 to 9 items.
        ''' </summary>
        Public Shared Function GetFileFormatMoselItemList_NoCompactPdf(ByVal objProgramKey As Device.Address.CProgramKey, ByVal isCompactXPS As Boolean, ByVal IsHighiyEfficient As Boolean, ByVal myDeviceInfo As CDevice) As ArrayList

            Dim objFileFormatMoselItemList As New ArrayList

            Dim myDeviceModel As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType()

            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))


            If (myDeviceModel <> CDevice.DeviceModelType.Mpc) And (myDeviceModel <> CDevice.DeviceModelType.Mpc_CX) And (myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True) Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Xps", Library.CResource.GetResource("ScanFaxType_Xps", "", "")))
            End If
            If isCompactXPS = True Then
                If (myDeviceModel <> CDevice.DeviceModelType.Mpc) And (myDeviceModel <> CDevice.DeviceModelType.Mpc_CX) And (myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True) Then
                    objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("CompactXps", Library.CResource.GetResource("ScanFaxType_Compact_Xps", "", "")))
                End If
            End If
            objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("OfficeOpenXml", Library.CResource.GetResource("ScanFaxType_OfficeOpenXml", "", "")))
            If (IsHighiyEfficient = True AndAlso myDeviceModel = CDevice.DeviceModelType.ConnectService) Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Docx", Library.CResource.GetResource("ScanFaxType_Docx", "", "")))
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Xlsx", Library.CResource.GetResource("ScanFaxType_Xlsx", "", "")))
            End If
            If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsOfdSupport Then
                objFileFormatMoselItemList.Add(New BasicObject.CComboBoxListItem("Ofd", Library.CResource.GetResource("ScanType_Ofd", "", "")))
            End If

            Return objFileFormatMoselItemList

        End Function

        ''' <summary>
        ''' Two merge types, Image first and then Character.
        ''' </summary>
        Public Shared Function GetPdfMergeTypeItemList() As ArrayList

            Dim objPdfMergeTypeItemList As New ArrayList

            objPdfMergeTypeItemList.Add(New BasicObject.CComboBoxListItem("Image", Library.CResource.GetResource("PdfMergeType_Image", "", "")))
            objPdfMergeTypeItemList.Add(New BasicObject.CComboBoxListItem("Character", Library.CResource.GetResource("PdfMergeType_Character", "", "")))

            Return objPdfMergeTypeItemList

        End Function

        ''' <summary>
        ''' Lists fourteen fixed sizes, then at most one Fls size chosen by the device's FoolsCap
        ''' type, then the market area's extra sizes. The extras are three for Japan, three for USA,
        ''' four for Other and none for any other area. Example: an Fls3 device in the USA market
        ''' gets 14 + 1 + 3 = 18 items, the last being In225x325.
        ''' </summary>
        Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice, ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objPaperSizeItemList As New ArrayList

            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A3", Library.CResource.GetResource("SizeCode_A3", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B4", Library.CResource.GetResource("SizeCode_B4", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A4", Library.CResource.GetResource("SizeCode_A4", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B5", Library.CResource.GetResource("SizeCode_B5", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A5", Library.CResource.GetResource("SizeCode_A5", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B6", Library.CResource.GetResource("SizeCode_B6", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A6", Library.CResource.GetResource("SizeCode_A6", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In11x17", Library.CResource.GetResource("SizeCode_In11x17", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8_1_2x14", Library.CResource.GetResource("SizeCode_In8_1_2x14", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8_1_2x11", Library.CResource.GetResource("SizeCode_In8_1_2x11", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In7_1_4x10_1_2", Library.CResource.GetResource("SizeCode_In7_1_4x10_1_2", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In5_1_2x8_1_2", Library.CResource.GetResource("SizeCode_In5_1_2x8_1_2", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("8K_3", Library.CResource.GetResource("SizeCode_8K_3", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("16K_3", Library.CResource.GetResource("SizeCode_16K_3", "", "")))
            ' FoolsCapType.None, and any value without a Case here, adds no Fls item.
            Select Case (objDeviceInfo.WhatIsMyFoolsCap())

                Case Device.Common.CEnumDefine.FoolsCapType.Fls1
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls1", Library.CResource.GetResource("SizeCode_Fls1", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls2
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls2", Library.CResource.GetResource("SizeCode_Fls2", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls3
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls3", Library.CResource.GetResource("SizeCode_Fls3", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls4
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls4", Library.CResource.GetResource("SizeCode_Fls4", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls5
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls5", Library.CResource.GetResource("SizeCode_Fls5", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls6
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls6", Library.CResource.GetResource("SizeCode_Fls6", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.None

            End Select

            ' Market areas other than Japan, USA and Other add no extra sizes.
            Select Case (objDeviceInfo.WhatIsMyMarketArea())

                Case Device.Common.CEnumDefine.MarketAreaType.Japan
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("JapanesePostCard", Library.CResource.GetResource("SizeCode_JapanesePostCard", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PhotoE", Library.CResource.GetResource("SizeCode_PhotoE", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PhotoL", Library.CResource.GetResource("SizeCode_PhotoL", "", "")))

                Case Device.Common.CEnumDefine.MarketAreaType.USA
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In4x6", Library.CResource.GetResource("SizeCode_In4x6", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In3x5", Library.CResource.GetResource("SizeCode_In3x5", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In225x325", Library.CResource.GetResource("SizeCode_In225x325", "", "")))

                Case Device.Common.CEnumDefine.MarketAreaType.Other
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PostCard4x6", Library.CResource.GetResource("SizeCode_PostCard4x6", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("9x13", Library.CResource.GetResource("SizeCode_9x13", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("10x15", Library.CResource.GetResource("SizeCode_10x15", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("13x18", Library.CResource.GetResource("SizeCode_13x18", "", "")))
            End Select

            Return objPaperSizeItemList

        End Function

        ''' <summary>
        ''' Starts with ten base sizes, leaving out the A3, B4, In11x17 and 8K_3 items of the
        ''' general list. It then adds an Fls size, the market-area extras, and five sizes that end
        ''' every list built here. Fls4 has no Case, so a device with that FoolsCap gets no Fls
        ''' item. Example: Japan with Fls1 gives 10 + 1 + 3 + 5 = 19 items.
        ''' </summary>
        Public Shared Function GetPaperSizeItemListForA4Device(ByVal objDeviceInfo As CDevice, ByVal objProgramKey As Device.Address.CProgramKey) As ArrayList

            Dim objPaperSizeItemList As New ArrayList

            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A4", Library.CResource.GetResource("SizeCode_A4", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B5", Library.CResource.GetResource("SizeCode_B5", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A5", Library.CResource.GetResource("SizeCode_A5", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B6", Library.CResource.GetResource("SizeCode_B6", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A6", Library.CResource.GetResource("SizeCode_A6", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8_1_2x14", Library.CResource.GetResource("SizeCode_In8_1_2x14", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8_1_2x11", Library.CResource.GetResource("SizeCode_In8_1_2x11", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In7_1_4x10_1_2", Library.CResource.GetResource("SizeCode_In7_1_4x10_1_2", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In5_1_2x8_1_2", Library.CResource.GetResource("SizeCode_In5_1_2x8_1_2", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("16K_3", Library.CResource.GetResource("SizeCode_16K_3", "", "")))
            Select Case (objDeviceInfo.WhatIsMyFoolsCap())

                Case Device.Common.CEnumDefine.FoolsCapType.Fls1
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls1", Library.CResource.GetResource("SizeCode_Fls1", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls2
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls2", Library.CResource.GetResource("SizeCode_Fls2", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls3
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls3", Library.CResource.GetResource("SizeCode_Fls3", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls5
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls5", Library.CResource.GetResource("SizeCode_Fls5", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.Fls6
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("Fls6", Library.CResource.GetResource("SizeCode_Fls6", "", "")))

                Case Device.Common.CEnumDefine.FoolsCapType.None

            End Select

            Select Case (objDeviceInfo.WhatIsMyMarketArea())

                Case Device.Common.CEnumDefine.MarketAreaType.Japan
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("JapanesePostCard", Library.CResource.GetResource("SizeCode_JapanesePostCard", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PhotoE", Library.CResource.GetResource("SizeCode_PhotoE", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PhotoL", Library.CResource.GetResource("SizeCode_PhotoL", "", "")))

                Case Device.Common.CEnumDefine.MarketAreaType.USA
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In4x6", Library.CResource.GetResource("SizeCode_In4x6", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In3x5", Library.CResource.GetResource("SizeCode_In3x5", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In225x325", Library.CResource.GetResource("SizeCode_In225x325", "", "")))

                Case Device.Common.CEnumDefine.MarketAreaType.Other
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("PostCard4x6", Library.CResource.GetResource("SizeCode_PostCard4x6", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("9x13", Library.CResource.GetResource("SizeCode_9x13", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("10x15", Library.CResource.GetResource("SizeCode_10x15", "", "")))
                    objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("13x18", Library.CResource.GetResource("SizeCode_13x18", "", "")))
            End Select

            ' These five sizes are added after the market-area sizes whatever the area.
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("JapaneseDoublePostCard", Library.CResource.GetResource("SizeCode_JapaneseDoublePostCard", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8x10", Library.CResource.GetResource("SizeCode_In8x10", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8_1_2x12_11_16", Library.CResource.GetResource("SizeCode_In8_1_2x12_11_16", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("In8x10_1_2", Library.CResource.GetResource("SizeCode_In8x10_1_2", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B5_ISO", Library.CResource.GetResource("SizeCode_B5_ISO", "", "")))

            Return objPaperSizeItemList

        End Function

        ''' <summary>
        ''' Builds five columns with indexes 0 to 4, in the same order as the SUBITEM constants:
        ''' status, number, program key name, send mode and address. The first four get widths of
        ''' 65, 40, 150 and 55. The address column is given -2 rather than a positive width.
        ''' </summary>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection

            Dim objListColumnCollection As New CListView.CListColumnCollection

            objListColumnCollection.Add(New CListView.CListColumn(0, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(1, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            objListColumnCollection.Add(New CListView.CListColumn(2, Library.CResource.GetResource("ListColumn_ProgramKeyName", "", ""), 150, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(3, Library.CResource.GetResource("ListColumn_SendMode", "", ""), 55, HorizontalAlignment.Left, True))
            objListColumnCollection.Add(New CListView.CListColumn(4, Library.CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True))

            Return objListColumnCollection

        End Function

        ''' <summary>
        ''' ListView.Clear removes every item as well as every column, so the view holds no rows
        ''' after this call. The columns are then rebuilt in the collection's order through each
        ''' CListColumn's AddColumn.
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)

            lstView.Clear()

            Dim objListViewColumnCollection As ListView.ColumnHeaderCollection = lstView.Columns
            For Each objListColumn As CListView.CListColumn In objListColumnCollection
                objListColumn.AddColumn(objListViewColumnCollection)
            Next

        End Sub

        ''' <summary>
        ''' A key whose IsExist is False gets the full scan defaults from SetDefaultValue_ScanFax.
        ''' An existing key only has empty or zero original-size dimensions set to 30 and empty or
        ''' zero zoom factors set to 1; its other values are left alone. Then, for every key, an FTP
        ''' port of "0" becomes "21" and a WebDAV port of "0" becomes "80".
        ''' </summary>
        Public Shared Sub SettingDefaultCollection(ByVal objProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal IsA4Device As Boolean, ByVal IsSparrowDevice As Boolean, ByVal IsSparrowBKDevice As Boolean)
            For Each objProgramKey As Device.Address.CProgramKey In objProgramKeyCollection
                If objProgramKey.IsExist = False Then
                    SetDefaultValue_ScanFax(objProgramKey, IsA4Device, IsSparrowDevice, IsSparrowBKDevice)
                Else
                    If objProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "" Then
                        objProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "30"
                    ElseIf Convert.ToDouble(objProgramKey.ScanConfiguration.OriginalSize.Dimension.X) = 0 Then
                        objProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "30"
                    End If
                    If objProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "" Then
                        objProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "30"
                    ElseIf Convert.ToDouble(objProgramKey.ScanConfiguration.OriginalSize.Dimension.Y) = 0 Then
                        objProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "30"
                    End If
                    If objProgramKey.ScanConfiguration.Zoom.XYZoom.X = "" Then
                        objProgramKey.ScanConfiguration.Zoom.XYZoom.X = "1"
                    ElseIf Convert.ToDouble(objProgramKey.ScanConfiguration.Zoom.XYZoom.X) = 0 Then
                        objProgramKey.ScanConfiguration.Zoom.XYZoom.X = "1"
                    End If
                    If objProgramKey.ScanConfiguration.Zoom.XYZoom.Y = "" Then
                        objProgramKey.ScanConfiguration.Zoom.XYZoom.Y = "1"
                    ElseIf Convert.ToDouble(objProgramKey.ScanConfiguration.Zoom.XYZoom.Y) = 0 Then
                        objProgramKey.ScanConfiguration.Zoom.XYZoom.Y = "1"
                    End If
                End If

                ' Only the exact text "0" is replaced; "", "00" and other text are left as they
                ' are. 21 and 80 are the standard FTP and HTTP ports.
                If (objProgramKey.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "0") Then
                    objProgramKey.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21"
                End If

                If (objProgramKey.SendConfiguration.AddressInfo.WebDavMode.PortNo = "0") Then
                    objProgramKey.SendConfiguration.AddressInfo.WebDavMode.PortNo = "80"
                End If
            Next

        End Sub

        ''' <summary>
        ''' Resets a key to defaults but keeps its name, send group, send mode and network fax
        ''' model. It then applies the scan and fax defaults and resets ReferLicence. The four
        ''' values are saved before SetDefault(False) and written back right after it. Only then
        ''' does SetDefaultValue_ScanFax run, and that step branches on the key's send mode and
        ''' target model.
        ''' </summary>
        Public Shared Sub SettingDefault(ByVal objProgramKey As Device.Address.CProgramKey, ByVal IsA4Device As Boolean,
                                         ByVal IsSparrowDevice As Boolean, ByVal IsSparrowBKDevice As Boolean)

            'データは、依存関係でエラーにならないよう、デフォルトにクリアされる。

            Dim strName As String = objProgramKey.Name
            Dim strSendGroup As String = objProgramKey.SendConfiguration.SendGroup
            Dim strSendMode As String = objProgramKey.SendConfiguration.AddressInfo.SendMode
            Dim strModel As String = objProgramKey.FaxConfiguration.NetworkFaxMode.Model

            objProgramKey.SetDefault(False)

            'データは、依存関係でエラーにならない項目は、値を引き継ぐ。
            objProgramKey.Name = strName
            objProgramKey.SendConfiguration.SendGroup = strSendGroup
            objProgramKey.SendConfiguration.AddressInfo.SendMode = strSendMode
            objProgramKey.FaxConfiguration.NetworkFaxMode.Model = strModel

            'ScanSetting、FaxSetting
            Call SetDefaultValue_ScanFax(objProgramKey, IsA4Device, IsSparrowDevice, IsSparrowBKDevice)

            ' Runs last and only resets ReferLicence, which the scan and fax step does not touch.
            Call SetDefaultValue_Reffer(objProgramKey)

        End Sub

        ''' <summary>
        ''' Resets only ReferLicence. SettingDefault calls it after the scan and fax defaults.
        ''' </summary>
        Public Shared Sub SetDefaultValue_Reffer(ByVal objProgramKey As Device.Address.CProgramKey)

            objProgramKey.ReferLicence.SetDefault()

        End Sub

        ''' <summary>
        ''' Builds the defaults on a fresh temporary key and copies its whole ScanConfiguration into
        ''' the given key, so the key's scan settings are replaced, not merged. Apart from that,
        ''' only the ColorInfo of non-colour Sip_Fax and IpAddressFax keys changes; all other parts
        ''' of the key stay as they were.
        ''' </summary>
        Public Shared Sub SetDefaultValue_ScanFax(ByVal objProgramKey As Device.Address.CProgramKey, ByVal IsA4Device As Boolean,
                                                  ByVal IsSparrowDevice As Boolean, ByVal IsSparrowBKDevice As Boolean)

            Dim objProgramKeyTemp = New Device.Address.CProgramKey()
            ' A4 defaults are applied first and Sparrow defaults second. On a device flagged both
            ' ways, any field that both set ends up with the Sparrow value.
            If (True = IsA4Device) Then
                objProgramKeyTemp.ScanConfiguration.OriginalSize.SetDefaultForA4()
            End If

            If IsSparrowDevice OrElse IsSparrowBKDevice Then
                objProgramKeyTemp.ScanConfiguration.OriginalSize.SetDefaultForSparrow()
            End If


            ' These four values are set after the device-specific defaults, so they override
            ' whatever SetDefaultForA4 or SetDefaultForSparrow set for the same fields. The
            ' dimensions are the same 30 by 30 that SettingDefaultCollection writes for an empty
            ' or zero size.
            objProgramKeyTemp.ScanConfiguration.OriginalImage.Type = "TextPrintedPhoto"
            objProgramKeyTemp.ScanConfiguration.OriginalSize.Dimension.X = "30"
            objProgramKeyTemp.ScanConfiguration.OriginalSize.Dimension.Y = "30"
            objProgramKeyTemp.ScanConfiguration.OriginalErase.IsFrameErase = True
            Select Case (objProgramKey.WhatIsMySendMode())

                Case Device.Common.CEnumDefine.SendModeType.Sip_Fax, Device.Common.CEnumDefine.SendModeType.IpAddressFax
                    ' The colour branch picks Pdf and the other branch picks Tiff. Only the latter
                    ' also changes colour, to Black with auto colour off.
                    If (objProgramKey.WhatIsMyTargetModel() = Device.Common.CEnumDefine.TargetModelType.Color) Then
                        objProgramKeyTemp.ScanConfiguration.FileFormat = "Pdf"
                    Else
                        objProgramKeyTemp.ScanConfiguration.FileFormat = "Tiff"
                        objProgramKeyTemp.JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                        objProgramKeyTemp.JobCommonConfiguration.ColorInfo.Mode = "Black"
                        objProgramKey.JobCommonConfiguration.ColorInfo = objProgramKeyTemp.JobCommonConfiguration.ColorInfo.Copy()
                    End If
                ' Every mode other than Sip_Fax and IpAddressFax, Fax included, defaults to Pdf.
                Case Else
                    objProgramKeyTemp.ScanConfiguration.FileFormat = "Pdf"
            End Select
            ' The key's ScanConfiguration is replaced as a whole, so none of its previous scan
            ' values survive this call.
            objProgramKey.ScanConfiguration = objProgramKeyTemp.ScanConfiguration.Copy()

        End Sub

        ''' <summary>
        ''' Moves the edit flag to a deleted state and clears the name. entry_empty, error_ and
        ''' entry_edited become empty_deleted; entry and edited become deleted; empty, deleted and
        ''' empty_deleted keep their flag. The name is cleared in every case, even for a key that
        ''' was already empty.
        ''' </summary>
        Public Shared Sub DeleteProgramKey(ByVal objProgramKey As Device.Address.CProgramKey)

            Select Case (objProgramKey.EditFlag)
                Case Device.Common.CEnumDefine.EEditFlag.empty
                    'Nothing To Do
                Case Device.Common.CEnumDefine.EEditFlag.entry_empty
                    objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.empty_deleted
                Case Device.Common.CEnumDefine.EEditFlag.entry
                    objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.deleted
                Case Device.Common.CEnumDefine.EEditFlag.error_
                    objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.empty_deleted
                Case Device.Common.CEnumDefine.EEditFlag.edited
                    objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.deleted
                Case Device.Common.CEnumDefine.EEditFlag.entry_edited
                    objProgramKey.EditFlag = Device.Common.CEnumDefine.EEditFlag.empty_deleted
            End Select

            '内部的に使用
            objProgramKey.Name = ""

        End Sub

        ''' <summary>
        ''' Three compression types, MMR, MR and MH, in that order.
        ''' </summary>
        Public Shared Function GetCompressionItemList() As ArrayList

            Dim objCompressionItemList As New ArrayList

            objCompressionItemList.Add(New BasicObject.CComboBoxListItem("MMR", Library.CResource.GetResource("Ifax_Resolution_Mmr", "", "")))
            objCompressionItemList.Add(New BasicObject.CComboBoxListItem("MR", Library.CResource.GetResource("Ifax_Resolution_Mr", "", "")))
            objCompressionItemList.Add(New BasicObject.CComboBoxListItem("MH", Library.CResource.GetResource("Ifax_Resolution_Mh", "", "")))

            Return objCompressionItemList

        End Function

        ''' <summary>
        ''' Three sizes, A3, B4 and A4, always with the same labels. The overload below changes the
        ''' labels by market area.
        ''' </summary>
        Public Shared Function GetPaperSizeItemList() As ArrayList

            Dim objPaperSizeItemList As New ArrayList

            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_A3", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_B4", "", "")))
            objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_A4", "", "")))

            Return (objPaperSizeItemList)

        End Function

        ''' <summary>
        ''' The stored values are A3, B4 and A4 in every market. For USA only the display text
        ''' changes, to Ledger, Legal and Letter, so a user there who picks Letter stores A4.
        ''' </summary>
        Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice) As ArrayList

            Dim objPaperSizeItemList As New ArrayList

            If (objDeviceInfo.WhatIsMyMarketArea() = Device.Common.CEnumDefine.MarketAreaType.USA) Then

                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_Ledger", "", "")))
                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_Legal", "", "")))
                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_Letter", "", "")))

            Else

                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_A3", "", "")))
                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_B4", "", "")))
                objPaperSizeItemList.Add(New BasicObject.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_A4", "", "")))

            End If

            Return (objPaperSizeItemList)

        End Function

        ''' <summary>
        ''' Four values, 600_600, 400_400, 200_200 and 200_100, from highest to lowest. This
        ''' overload takes no key, unlike GetResolutionItemList(objProgramKey) above.
        ''' </summary>
        Public Shared Function GetResolutionItemList() As ArrayList

            Dim objResolutionItemList As New ArrayList

            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("600_600", Library.CResource.GetResource("Ifax_Compression_600_600", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("400_400", Library.CResource.GetResource("Ifax_Compression_400_400", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("200_200", Library.CResource.GetResource("Ifax_Compression_200_200", "", "")))
            objResolutionItemList.Add(New BasicObject.CComboBoxListItem("200_100", Library.CResource.GetResource("Ifax_Compression_200_100", "", "")))

            Return objResolutionItemList

        End Function

        ''' <summary>
        ''' Turns the device's language codes into items, keeping the collection's order. An empty
        ''' collection gives one item whose value and text are both empty. Codes are matched
        ''' case-sensitively against the 31 listed ones, and any other code is skipped. For example,
        ''' {"En", "Xx", "Ja"} gives two items, En then Ja, and a collection with only unknown codes
        ''' gives an empty list.
        ''' </summary>
        Public Shared Function GetSelectLanguageItemList(ByVal SearchablePdfLanguageList As Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguageCollection) As ArrayList

            Dim objSelectLanguageItemList As New ArrayList

            If SearchablePdfLanguageList.Count < 1 Then ' If the device does not have option enabled then return blank-blank combobox.
                objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem("", ""))
            Else
                For Each SearchablePdfLanguage As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage In SearchablePdfLanguageList
                    ' The stored value is the code itself; only the text comes from the Language_
                    ' resource for that code.
                    Select Case SearchablePdfLanguage.Language
                        Case "Ja"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Ja", "", "")))
                        Case "En"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_En", "", "")))
                        Case "Fr"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Fr", "", "")))
                        Case "It"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_It", "", "")))
                        Case "De"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_De", "", "")))
                        Case "Es"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Es", "", "")))
                        Case "Zh_Cn"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Zh_Cn", "", "")))
                        Case "Zh_Tw"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Zh_Tw", "", "")))
                        Case "Ko"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Ko", "", "")))
                        Case "Nl"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Nl", "", "")))
                        Case "Da"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Da", "", "")))
                        Case "No"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_No", "", "")))
                        Case "Sv"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Sv", "", "")))
                        Case "Fi"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Fi", "", "")))
                        Case "Pt"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Pt", "", "")))
                        Case "Tr"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Tr", "", "")))
                        Case "El"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_El", "", "")))
                        Case "Cs"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Cs", "", "")))
                        Case "Pl"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Pl", "", "")))
                        Case "Hu"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Hu", "", "")))
                        Case "Sk"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Sk", "", "")))
                        Case "Ru"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Ru", "", "")))
                        Case "Ca"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Ca", "", "")))
                        Case "Lt"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Lt", "", "")))
                        Case "Et"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Et", "", "")))
                        Case "Lv"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Lv", "", "")))
                        Case "Sl"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Sl", "", "")))
                        Case "Ro"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Ro", "", "")))
                        Case "Uk"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Uk", "", "")))
                        Case "Bg"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Bg", "", "")))
                        Case "Hr"
                            objSelectLanguageItemList.Add(New BasicObject.CComboBoxListItem(SearchablePdfLanguage.Language, Library.CResource.GetResource("Language_Hr", "", "")))
                        Case Else

                    End Select
                Next
            End If

            Return objSelectLanguageItemList

        End Function

        ''' <summary>
        ''' Without OCR only ImageOnly is offered. With OCR the file format decides: OfficeOpenXml
        ''' gives ImagePreference, Docx gives TextPreference, ImagePreference and ImageAndText, and
        ''' Xlsx gives ImageAndText and TextOnly. Any other format, the default empty string
        ''' included, gives ImageOnly. Format names are matched case-sensitively.
        ''' </summary>
        Public Shared Function GetOutputTypeItemList(ByVal IsOcrEnable As Boolean, Optional ByVal sFileFormat As String = "") As ArrayList

            Dim objOutputTypeItemList As New ArrayList

            If (IsOcrEnable = True) Then
                Select Case sFileFormat
                    Case "OfficeOpenXml"
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImagePreference", Library.CResource.GetResource("OutputType_ImagePreference", "", "")))
                    Case "Docx" ' word
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("TextPreference", Library.CResource.GetResource("OutputType_TextPreference", "", "")))
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImagePreference", Library.CResource.GetResource("OutputType_ImagePreference", "", "")))
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImageAndText", Library.CResource.GetResource("OutputType_ImageAndText", "", "")))
                    Case "Xlsx" ' excel
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImageAndText", Library.CResource.GetResource("OutputType_ImageAndText", "", "")))
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("TextOnly", Library.CResource.GetResource("OutputType_TextOnly", "", "")))
                    Case Else ' Selection of "PDF", "JPEG" and "TIFF" will remain same.
                        objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImageOnly", Library.CResource.GetResource("OutputType_ImageOnly", "", "")))
                End Select
            Else
                objOutputTypeItemList.Add(New BasicObject.CComboBoxListItem("ImageOnly", Library.CResource.GetResource("OutputType_ImageOnly", "", "")))
            End If

            Return objOutputTypeItemList

        End Function

        ''' <summary>
        ''' Three choices: Pdf_A_1a, Pdf_A_1b, and Off last.
        ''' </summary>
        Public Shared Function GetPdf_A() As ArrayList

            Dim objPdf_AItemList As New ArrayList

            objPdf_AItemList.Add(New BasicObject.CComboBoxListItem("Pdf_A_1a", Library.CResource.GetResource("Pdf_A_1a", "", "")))
            objPdf_AItemList.Add(New BasicObject.CComboBoxListItem("Pdf_A_1b", Library.CResource.GetResource("Pdf_A_1b", "", "")))
            objPdf_AItemList.Add(New BasicObject.CComboBoxListItem("Off", Library.CResource.GetResource("Pdf_A_Off", "", "")))

            Return (objPdf_AItemList)

        End Function

        ''' <summary>
        ''' Returns True when at least one stamp's Entry converts to True; an empty list gives
        ''' False. OrElse stops converting once a True is found, so an Entry that Convert.ToBoolean
        ''' cannot parse throws only if it comes before the first true entry. Convert.ToBoolean
        ''' ignores case and surrounding spaces and treats Nothing as False, so it accepts more text
        ''' than the "true" test in GetRegistStampItemList.
        ''' </summary>
        Public Shared Function ChkEntryUserStamp(ByVal objFileListStamp As Device.AdminSetting.Permanent.CFileListStamp) As Boolean

            Dim i As Integer
            Dim blnFlg As Boolean = False

            For i = 0 To objFileListStamp.RegistFileStampList.Count - 1
                blnFlg = blnFlg OrElse Convert.ToBoolean(objFileListStamp.RegistFileStampList(i).Entry)
            Next i

            Return (blnFlg)

        End Function

        ''' <summary>
        ''' Returns True when any header or footer stamp's Enable is exactly "On", matched
        ''' case-sensitively. "on", or an empty list, gives False. Every entry is visited, and the
        ''' Or with False leaves the flag unchanged.
        ''' </summary>
        Public Shared Function ChkEntryHeaderFooterStamp(ByVal objHeaderFooterStamp As Device.AdminSetting.Permanent.CHeaderFooterInf) As Boolean

            Dim i As Integer
            Dim blnFlg As Boolean = False

            For i = 0 To objHeaderFooterStamp.HeaderFooterStampList.Count - 1
                If (objHeaderFooterStamp.HeaderFooterStampList(i).Enable = "On") Then
                    blnFlg = blnFlg Or True
                Else
                    blnFlg = blnFlg Or False
                End If
            Next i

            Return (blnFlg)

        End Function

        ''' <summary>
        ''' Filters clipboard keys down to those this device can take. Ifax, Fax, Sip_Fax,
        ''' IpAddressFax, WebDav and IFaxT38 keys are kept only when the matching CParameterInfo
        ''' support check passes; keys of any other mode are always kept. Kept keys are added as
        ''' copies to a new collection, and rejected ones are dropped without notice, so the result
        ''' can be shorter than the clipboard.
        ''' </summary>
        Public Shared Function GetPasteEnableData(ByVal objClipProgramKeyCollection As Device.Address.CProgramKeyCollection, ByVal objMyDeviceInfo As CDevice, ByVal objParameterInfo As CParameterInfo) As Device.Address.CProgramKeyCollection

            Dim objProgramKeyCollection As New Device.Address.CProgramKeyCollection
            Dim objPasteProgramKey As Device.Address.CProgramKey

            For Each objProgramKey As Device.Address.CProgramKey In objClipProgramKeyCollection

                ' Reset on each pass so that a key copied on an earlier pass is not added again in
                ' place of an unsupported key.
                objPasteProgramKey = Nothing

                Select Case (objProgramKey.WhatIsMySendMode())

                    Case Device.Common.CEnumDefine.SendModeType.Ifax
                        If (objParameterInfo.IsSupportIfax(objMyDeviceInfo) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Device.Common.CEnumDefine.SendModeType.Fax
                        ' Fax support is checked per send group, so two Fax keys in different
                        ' groups can get different results.
                        If (objParameterInfo.IsSupportFax(objMyDeviceInfo, objProgramKey.SendConfiguration.SendGroup) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Device.Common.CEnumDefine.SendModeType.Sip_Fax
                        If (objParameterInfo.IsSupportSipFax(objMyDeviceInfo) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Device.Common.CEnumDefine.SendModeType.IpAddressFax
                        If (objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Device.Common.CEnumDefine.SendModeType.WebDav
                        If (objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Device.Common.CEnumDefine.SendModeType.IFaxT38
                        If (objParameterInfo.IsSupportIPFaxT38(objMyDeviceInfo) = True) Then
                            objPasteProgramKey = objProgramKey.Copy()
                        End If

                    Case Else
                        ' Modes with no support check here, such as Email, Ftp, Box, Abbr,
                        ' GroupAbbr and None, are always copied.
                        objPasteProgramKey = objProgramKey.Copy()
                End Select

                If (objPasteProgramKey Is Nothing = False) Then
                    objProgramKeyCollection.Add(objPasteProgramKey.Copy)
                End If

            Next objProgramKey

            Return objProgramKeyCollection

        End Function

        '署名設定コンボボックス作成処理
        Public Shared Function GetSignatureSettingItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList

            ' Off is always first and Sha256 always last. Sha1 sits between them only when FIPS
            ' mode is not enabled on the device.
            Dim objSignatureSettingItemList As New ArrayList

            objSignatureSettingItemList.Add(New BasicObject.CComboBoxListItem("Off", Library.CResource.GetResource("Function_NoSetting", "", "")))

            If (False = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable) Then
                objSignatureSettingItemList.Add(New BasicObject.CComboBoxListItem("Sha1", Library.CResource.GetResource("SignatureSetting_ENC_SHA1", "", "")))
            End If

            objSignatureSettingItemList.Add(New BasicObject.CComboBoxListItem("Sha256", Library.CResource.GetResource("SignatureSetting_ENC_SHA256", "", "")))

            Return (objSignatureSettingItemList)

        End Function

        ''' <summary>
        ''' A local check used by the remove and link methods, and within this class it replaces the
        ''' Visual Basic runtime's own IsNumeric. It returns True only when the text parses as a
        ''' Double under the current culture. So " 12 ", "-3" and "1e2" pass, while "", Nothing and
        ''' "abc" do not.
        ''' </summary>
        Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
            Dim dValue As Double = 0
            Return Double.TryParse(sCheck, dValue)
        End Function

#End Region

    End Class

End Namespace
