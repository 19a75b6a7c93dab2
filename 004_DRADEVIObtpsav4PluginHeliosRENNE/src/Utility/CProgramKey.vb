' Provides Shared helpers for program key records: checking a single key or an imported
' collection, counting keys by edit flag, retiring keys whose linked abbreviation or group number
' is removed, resetting keys to default scan settings, and filtering pasted keys by device
' support. Most members build ArrayLists of combo items, each pairing a fixed code string with
' localized text from CResource, filtered by send group, send mode, target model, device type,
' market area or licence flags. Validator writes the shared Validater.ErrorItem_ABBR and
' ErrorStatus fields as it goes. ImportDataValidator marks failing keys with the ERR flag, and
' DataCount and DeleteProgramKey then read and change those flags.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address

Namespace Utility
''' <summary>
''' Every member is Shared and the class keeps no fields of its own, so callers use it without an
''' instance. The only state it changes lives in the keys and collections passed in and in the
''' shared Validater fields.
''' </summary>
Public Class CProgramKey
    ''' <summary>
    ''' These five constants are the column indexes that CreateListColumns gives to the list view
    ''' columns, in order 0 to 4. Changing a value changes which sub-item slot a column uses.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_NAME As Integer = 2
    Public Const SUBITEM_SEND_MODE As Integer = 3
    Public Const SUBITEM_ADDRESS As Integer = 4

    Public Enum SendGroupType As Integer
        All = 0
        Scan = 1
        Fax = 2
    End Enum

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure. The order is the basic
    ''' Validater check, the color-model scan check, the send-mode checks for Box and None, and then
    ''' the S/MIME expiry check for Email. The result is True only when strErrorResource is still
    ''' empty at the end, and that text is the resource key of the failure. strUseBoxID, when not
    ''' empty, goes through Convert.ToBoolean, so it must be "True" or "False" or a FormatException
    ''' escapes. devDate is parsed with Convert.ToDateTime under the current culture.
    ''' </summary>
    Public Shared Function Validator(ByVal objProgramKey As DataAddress.CProgramKey, ByRef strErrorResource As String, strUseBoxID As String, blnDoSendTypeNoneCheck As Boolean, devDate As String, IsPrefixSuffix As Boolean) As Boolean
        Dim flgRet = True
        ' The ByRef output is cleared on entry because every later step tests it for "".
        ' ImportDataValidator passes the same variable for every key, so text left over from the
        ' previous key would otherwise make the checks skip or fail.
        strErrorResource = ""
        Dim errorPattern As String


        ' 基本項目チェック
        If strErrorResource = "" Then

            ' The item and status are set before Execute runs. Later failing checks overwrite the
            ' same two shared fields, so after a failure they describe whichever check failed
            ' last.
            Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.AbbrNo
            Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary

            ' Only the first entry of Validater.ErrorLists is turned into a resource key, so one
            ' message is reported however many errors Execute found. IsPrefixSuffix is passed
            ' through unchanged.
            If Not Validater.Execute(objProgramKey, IsPrefixSuffix) Then
                Dim objList As ErrorListItem
                objList = Validater.ErrorLists(0)

                ' errorPattern is copied out, handed to ToResource together with the status, and
                ' then written back to the list item. This keeps the item's pattern equal to the
                ' variable's value after the call.
                errorPattern = objList.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(objList.ErrorStatus, errorPattern)
                objList.ErrorFormatPatternValue = errorPattern
            End If

            ' Returning here keeps the later checks from running and from overwriting the shared
            ' Validater fields set by the basic check.
            If strErrorResource <> "" Then
                Return False
            End If

        End If

        ' ImportDataValidator passes False here, so imported keys skip this color-model check and
        ' the None-mode check below. Only callers that pass True get them.
        If blnDoSendTypeNoneCheck Then
            ' Example: a key whose target model is color and whose scan setting is disabled
            ' returns False at once with "Error_ModelTypeColor". The send-mode checks below are
            ' not reached.
            If objProgramKey.WhatIsMyTargetModel() = CEnumDefine.TargetModelType.ModelType_Color AndAlso objProgramKey.IsEnableScanSetting = False Then

                Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                strErrorResource = "Error_ModelTypeColor"
                Return False
            End If
        End If

        ' 引数チェック
        Select Case objProgramKey.WhatIsMySendMode
            Case CEnumDefine.SendModeType.SendMode_Box
                ' The box check runs only when strUseBoxID is non-empty. Its result is whatever
                ' strErrorResource holds afterwards, which the final test reads. Any other text
                ' than "True" or "False" makes Convert.ToBoolean throw before the check runs.
                If strUseBoxID <> "" Then
                    ' ボックスが設定されているか
                    CValidateError.CheckNeccesaryBox(objProgramKey.SendConfiguration.AddressInfo, strErrorResource, Convert.ToBoolean(strUseBoxID))
                End If
            Case CEnumDefine.SendModeType.SendMode_None
                If blnDoSendTypeNoneCheck = True Then
                    ' An error is raised only when both communication and scan settings are
                    ' disabled. And is not short-circuit, so both properties are read every time.
                    If objProgramKey.IsEnableCommunicationSetting = False And objProgramKey.IsEnableScanSetting = False Then

                        Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                        strErrorResource = "Error_NoneSendMode"
                    End If
                End If

        End Select
        ' The S/MIME expiry check runs only when no error has been found yet, the send mode is
        ' Email, and SmimeData equals "Exist" exactly. The comparison is case-sensitive, so
        ' "exist" skips the check.
        If strErrorResource = "" AndAlso objProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.SendMode_Email AndAlso objProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
            ' The certificate is built before the Try. Any exception from parsing CertData, or
            ' from either date conversion below, goes to the caller instead of becoming an error
            ' resource. The Finally releases the certificate and drops the reference.
            Dim expCertificate As System.Security.Cryptography.X509Certificates.X509Certificate = New System.Security.Cryptography.X509Certificates.X509Certificate(objProgramKey.SendConfiguration.AddressInfo.SmimeSetting.CertData)
            Try
                ' Both values are parsed with Convert.ToDateTime under the current culture.
                ' GetExpirationDateString yields the certificate's expiry as text, so it is parsed
                ' back into a Date before the comparison.
                Dim dateExpired As Date = Convert.ToDateTime(expCertificate.GetExpirationDateString)
                Dim devdate1 As Date = Convert.ToDateTime(devDate)
                ' The comparison is strict. A certificate that expires at exactly the devDate
                ' instant passes, and only an expiry before devDate gives "Error_SMime_File".
                If dateExpired < devdate1 Then
                    Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                    strErrorResource = "Error_SMime_File"
                End If
            Finally
                expCertificate.Reset()
                expCertificate = Nothing
            End Try
        End If


        ' Any step that set strErrorResource without returning (Box, None or S/MIME) turns into
        ' False here.
        If strErrorResource = "" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Validates only keys whose IsEntry is true, with the color-model and None-mode checks off.
    ''' Each failing key gets EditFlag ERR. Passing keys keep whatever flag they had, because
    ''' nothing resets an earlier ERR. The error text for each key is dropped, so callers learn the
    ''' outcome only through the flags.
    ''' </summary>
    Public Shared Sub ImportDataValidator(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal sUseBoxID As String, devDate As String, IsPrefixSuffix As Boolean)
        ' One variable serves every iteration. Validator clears it on entry, so each key is judged
        ' on its own.
        Dim sErrorResource As String = ""
        For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
            If objProgramKey.IsEntry Then
                If Not CProgramKey.Validator(objProgramKey, sErrorResource, sUseBoxID, False, devDate, IsPrefixSuffix) Then
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.ERR
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Counts keys with one pass over the collection. NORMAL, ADD and EDIT count as entries and ERR
    ''' counts as an error. Any other flag, such as DEL, DEL_CNCL or Import, is counted in neither.
    ''' </summary>
    Public Shared Sub DataCount(ByVal objProgramKeyCollection As CProgramKeyCollection, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)
        intEntryCount = 0
        intEmptyCount = 0
        intErrorCount = 0
        For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
            Select Case objProgramKey.EditFlag
                Case CEnumDefine.EEditFlag.NORMAL, CEnumDefine.EEditFlag.ADD, CEnumDefine.EEditFlag.EDIT
                    intEntryCount = intEntryCount + 1
                Case CEnumDefine.EEditFlag.ERR
                    intErrorCount = intErrorCount + 1
                Case Else
            End Select
        Next
        ' Empty is the total minus entries, so error keys and deleted keys are counted as empty
        ' too. Example: 10 keys with 6 NORMAL or EDIT, 2 ERR and 2 DEL give entry 6, error 2 and
        ' empty 4.
        intEmptyCount = objProgramKeyCollection.Count - intEntryCount
    End Sub

    ''' <summary>
    ''' Appends send-mode names in a fixed order and never clears the array first. A non-Nothing
    ''' array passed in keeps its old items, and the new names follow them. "Box" is added only when
    ''' IsSupportBox is true for the device, and the last entry is always an empty string. Example:
    ''' starting from Nothing with Box supported gives 12 items with "" at index 11; without Box
    ''' support there are 11.
    ''' </summary>
    Public Shared Sub CreateSendModeList(ByRef strSendModeList As String(), ByVal objParameterInfo As CParameterInfo, ByVal strSendGroup As String, ByVal objDeviceInfo As CDevice)
        AddSendModeList(strSendModeList, "Email")
        AddSendModeList(strSendModeList, "Fax")
        AddSendModeList(strSendModeList, "Ftp")
        AddSendModeList(strSendModeList, "WebDav")
        AddSendModeList(strSendModeList, "Smb")
        AddSendModeList(strSendModeList, "IPAddressFax")
        AddSendModeList(strSendModeList, "Ifax")
        If objParameterInfo.IsSupportBox(objDeviceInfo) Then
            AddSendModeList(strSendModeList, "Box")
        End If
        AddSendModeList(strSendModeList, "Abbr")
        AddSendModeList(strSendModeList, "GroupAbbr")
        AddSendModeList(strSendModeList, "None")
        AddSendModeList(strSendModeList, "")
    End Sub

    ''' <summary>
    ''' Grows the array by one slot for each call. When the array is Nothing it creates a
    ''' one-element array.
    ''' </summary>
    Private Shared Sub AddSendModeList(ByRef strSendModeList As String(), ByVal strSendMode As String)
        If strSendModeList Is Nothing Then
            ReDim strSendModeList(0)
            strSendModeList(0) = strSendMode
        Else
            ' The new slot index is the old upper bound plus one. Example: 4 items have upper
            ' bound 3, so intCount is 4, ReDim Preserve makes the upper bound 4, and the value
            ' goes to index 4. Every append copies the whole array.
            Dim intCount As Integer = strSendModeList.GetUpperBound(0) + 1
            ReDim Preserve strSendModeList(intCount)
            strSendModeList(intCount) = strSendMode
        End If
    End Sub

    ''' <summary>
    ''' Delegates to the collection's own IsEdited flag.
    ''' </summary>
    Public Shared Function IsEdited(ByVal objProgramKeyCollection As CProgramKeyCollection) As Boolean
        Return objProgramKeyCollection.IsEdited
    End Function

    ''' <summary>
    ''' Delegates to the collection's own IsError flag.
    ''' </summary>
    Public Shared Function IsError(ByVal objProgramKeyCollection As CProgramKeyCollection) As Boolean
        Return objProgramKeyCollection.IsError
    End Function

    ''' <summary>
    ''' For each Abbr-mode key whose AbbrNo has the same integer value as strAbbrNo, resets the key
    ''' and marks it deleted. A non-numeric strAbbrNo does nothing. Numbers are compared after
    ''' Convert.ToInt32, so "007" matches "7". Text that passes IsNumeric but is not an integer,
    ''' such as "1.5", makes Convert.ToInt32 throw, and nothing here catches it.
    ''' </summary>
    Public Shared Sub RemoveAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strAbbrNo As String)
        If IsNumeric(strAbbrNo) Then
            For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
                If objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_Abbr _
                    AndAlso Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(strAbbrNo) Then
                    With objProgramKey
                        ' The flag is captured before SetDefault so the choice below uses the flag
                        ' the key had on entry, whatever SetDefault does to EditFlag.
                        Dim ediTFlag As CEnumDefine.EEditFlag = .EditFlag
                        .SetDefault(False)
                        ' A key that was only added in this session becomes DEL_CNCL. Every other
                        ' previous flag, ERR included, becomes DEL.
                        If ediTFlag = CEnumDefine.EEditFlag.ADD Then
                            .EditFlag = CEnumDefine.EEditFlag.DEL_CNCL
                        Else
                            .EditFlag = CEnumDefine.EEditFlag.DEL
                        End If
                    End With
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns True when any Abbr-mode key points at strAbbrNo, or any GroupAbbr-mode key points at
    ''' a group whose AbbrNoList holds that number. Any exception, such as a non-integer AbbrNo,
    ''' ends the scan quietly and returns whatever rtnValue held at that moment. So a match found
    ''' before the bad key still gives True, and otherwise the result is False.
    ''' </summary>
    Public Shared Function IsFoundLinkAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strAbbrNo As String, objGroupAbbrCollection As CGroupAbbrCollection) As Boolean
        Dim rtnValue As Boolean = False
        Dim objGroupAbbr As DataAddress.CGroupAbbr
        Dim intAbbr As Integer
        Dim intSearchAbbrNo As Integer

        Try
            If IsNumeric(strAbbrNo) Then
                For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
                    If objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_Abbr Then
                        ' The numbers are compared as integers. A matching Abbr key sets the
                        ' result and falls through to the Exit For below, which leaves the outer
                        ' For Each and ends the scan.
                        If Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.AbbrNo) = Convert.ToInt32(strAbbrNo) Then
                            rtnValue = True
                        Else
                            ' Continue For skips the Exit For below, so an Abbr key with a
                            ' different number lets the scan go on to the next key.
                            Continue For
                        End If
                        Exit For
                    ElseIf objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_GroupAbbr Then
                        ' The variable is cleared so a lookup that finds nothing cannot leave the
                        ' previous key's group in place.
                        objGroupAbbr = Nothing
                        ' The group is found by the key's GroupAbbrNo converted to Integer. A
                        ' Nothing result means no such group exists, and the key is skipped.
                        objGroupAbbr = CGroupAbbr.GetGroupAbbrFromNo(objGroupAbbrCollection, Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo))
                        If objGroupAbbr IsNot Nothing Then
                            ' The group's numbers are walked from last to first. Order does not
                            ' change the outcome, since any hit sets the flag.
                            For intAbbr = objGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1
                                intSearchAbbrNo = Convert.ToInt32(objGroupAbbr.AbbrNoList.Item(intAbbr))
                                If intSearchAbbrNo = Convert.ToInt32(strAbbrNo) Then
                                    rtnValue = True
                                    ' This Exit For leaves only the inner loop. The outer scan
                                    ' keeps visiting keys, but rtnValue stays True.
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next objProgramKey

            End If
        Catch

        End Try

        Return rtnValue
    End Function

    ''' <summary>
    ''' Does the same as RemoveAbbrData for GroupAbbr-mode keys whose GroupAbbrNo matches
    ''' strGroupAbbrNo. It has the same numeric matching and the same ADD to DEL_CNCL, otherwise
    ''' DEL, rule. It also has the same exception on non-integer text that passes IsNumeric.
    ''' </summary>
    Public Shared Sub RemoveGroupAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strGroupAbbrNo As String)
        If IsNumeric(strGroupAbbrNo) Then
            For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
                If objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_GroupAbbr _
                    AndAlso Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(strGroupAbbrNo) Then
                    With objProgramKey
                        ' The flag is kept before SetDefault for the same reason as in
                        ' RemoveAbbrData: the choice below must use the flag the key had on entry.
                        Dim ediTFlag As CEnumDefine.EEditFlag = .EditFlag
                        .SetDefault(False)
                        If ediTFlag = CEnumDefine.EEditFlag.ADD Then
                            .EditFlag = CEnumDefine.EEditFlag.DEL_CNCL
                        Else
                            .EditFlag = CEnumDefine.EEditFlag.DEL
                        End If
                    End With
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first GroupAbbr-mode key whose group number equals strGroupAbbrNo as an
    ''' integer. Because the loop exits on a match, an exception can only happen before any match,
    ''' so a swallowed exception always leaves False.
    ''' </summary>
    Public Shared Function IsFoundLinkGroupAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strGroupAbbrNo As String) As Boolean
        Dim rtnValue As Boolean = False
        Try
            If IsNumeric(strGroupAbbrNo) Then
                For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
                    If (objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_GroupAbbr) AndAlso Convert.ToInt32(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo) = Convert.ToInt32(strGroupAbbrNo) Then
                        rtnValue = True
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception

        End Try

        Return rtnValue
    End Function

    ''' <summary>
    ''' Fax send group gives the four fax resolutions, and the All send group gives the four dpi
    ''' values from 200 to 600. Any other send group returns an empty list.
    ''' </summary>
    Public Shared Function GetResolutionItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objResolutionItemList As New ArrayList
        Select Case objProgramKey.WhatIsMySendGroup()
            Case CEnumDefine.SendGroupType.SendGroup_Fax
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Normal", Library.CResource.GetResource("FaxType_Normal", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fine", Library.CResource.GetResource("FaxType_Fine", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("SuperFine", Library.CResource.GetResource("FaxType_SuperFine", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("UltraSuperFine", Library.CResource.GetResource("FaxType_UltraSuperFine", "", "")))
            Case CEnumDefine.SendGroupType.SendGroup_All
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400", "", "")))
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600", "", "")))
        End Select

        Return objResolutionItemList
    End Function

    ''' <summary>
    ''' The choice depends on send group, then send mode, then target model. Fax group: SipFax and
    ''' IPAddressFax give Tiff for monochrome and Pdf for color, and give nothing for any other
    ''' model. Ifax gives Tiff only, and other fax modes give Pdf and Tiff. The All group gives Pdf,
    ''' CompactPdf, Jpeg and Tiff. Any other group gives an empty list.
    ''' </summary>
    Public Shared Function GetFileFormatItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objFileFormatItemList As New ArrayList
        Select Case objProgramKey.WhatIsMySendGroup()
            Case CEnumDefine.SendGroupType.SendGroup_Fax
                Select Case objProgramKey.WhatIsMySendMode()
                    Case CEnumDefine.SendModeType.SendMode_SipFax, CEnumDefine.SendModeType.SendMode_IPAddressFax
                        Select Case objProgramKey.WhatIsMyTargetModel()
                            Case CEnumDefine.TargetModelType.ModelType_Monochrome
                                ' Na モノクロの場合, Tiffを表示する
                                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
                            Case CEnumDefine.TargetModelType.ModelType_Color
                                ' Na カラーの場合, Pdfを表示する
                                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))

                        End Select

                    Case CEnumDefine.SendModeType.SendMode_Ifax
                        ' Na iFaxの場合, Tiffのみ
                        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
                    Case Else
                        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
                        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
                End Select

            Case CEnumDefine.SendGroupType.SendGroup_All
                ' Na Pdf
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))

                ' Na CompactPdf
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("CompactPdf", Library.CResource.GetResource("ScanType_CompactPdf", "", "")))

                ' Na Jpeg
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))

                ' Na Tiff
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))

        End Select

        Return objFileFormatItemList
    End Function

    ''' <summary>
    ''' The All send group gets nine original-image types. Every other group, fax included, gets
    ''' only the first four: Text, TextPhoto, Photo and LowContrastOriginal.
    ''' </summary>
    Public Shared Function GetOriginalImageItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objOriginalImageItemList As New ArrayList
        If objProgramKey.WhatIsMySendGroup() = CEnumDefine.SendGroupType.SendGroup_All Then
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("TextPrintedPhoto", Library.CResource.GetResource("OriginalImage_TextPrintedPhoto", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("PrintedPhoto", Library.CResource.GetResource("OriginalImage_PrintedPhoto", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Map", Library.CResource.GetResource("OriginalImage_Map", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("GenerationCopy", Library.CResource.GetResource("OriginalImage_GenerationCopy", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("FieryScan", Library.CResource.GetResource("OriginalImage_FieryScan", "", "")))
        Else
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))
        End If
        Return objOriginalImageItemList
    End Function
    ''' <summary>
    ''' FullColor and Grayscale are always offered. Black is added only for the All send group, so
    ''' fax groups get two entries and All gets three.
    ''' </summary>
    Public Shared Function GetAutoColorItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objColorAutoItemList As New ArrayList
        ' Na FullColor
        objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("FullColor", Library.CResource.GetResource("Color_FullColor", "", "")))
        ' Na Grayscale
        objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("Grayscale", Library.CResource.GetResource("Color_Grayscale", "", "")))

        ' Na スキャンの場合
        If objProgramKey.WhatIsMySendGroup() = CEnumDefine.SendGroupType.SendGroup_All Then
            ' Na Black
            objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("Color_Black", "", "")))
        End If

        Return objColorAutoItemList
    End Function

    ''' <summary>
    ''' The density codes run from 9 down to -9 in uneven steps of 3, 2, 2, 2, then 2, 2, 2, 3.
    ''' Codes such as 5 or 1 have no entry in this list.
    ''' </summary>
    Public Shared Function GetDensityItemList() As ArrayList
        Dim objDensityItemList As New ArrayList
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("9", Library.CResource.GetResource("Density_D4", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("6", Library.CResource.GetResource("Density_D3", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("Density_D2", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("Density_D1", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("Density_N", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-2", Library.CResource.GetResource("Density_L1", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-4", Library.CResource.GetResource("Density_L2", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-6", Library.CResource.GetResource("Density_L3", "", "")))
        objDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-9", Library.CResource.GetResource("Density_L4", "", "")))

        Return objDensityItemList
    End Function

    ''' <summary>
    ''' Nine codes from -2 to 6 in steps of 1, so the range is not symmetric around 0.
    ''' GetColorGroundRemovalItemList reuses the same resource keys for -2 to 4.
    ''' </summary>
    Public Shared Function GetBackDensityItemList() As ArrayList
        Dim objBackDensityItemList As New ArrayList
        ' Na BackDensityの半分の数値を使用する
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-2", Library.CResource.GetResource("BackDensity_D2", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-1", Library.CResource.GetResource("BackDensity_D1", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("BackDensity_N", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("1", Library.CResource.GetResource("BackDensity_L1", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("BackDensity_L2", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("BackDensity_L3", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("BackDensity_L4", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("5", Library.CResource.GetResource("BackDensity_L5", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("6", Library.CResource.GetResource("BackDensity_L6", "", "")))
        Return objBackDensityItemList
    End Function
    ''' <summary>
    ''' Nine codes from -4 to 4 in steps of 1. It shares the BackDensity resource keys with
    ''' GetBackDensityItemList, so the same code gets the same text in both lists.
    ''' </summary>
    Public Shared Function GetColorGroundRemovalItemList() As ArrayList
        Dim objBackDensityItemList As New ArrayList

        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-4", Library.CResource.GetResource("BackDensity_D4", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-3", Library.CResource.GetResource("BackDensity_D3", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-2", Library.CResource.GetResource("BackDensity_D2", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("-1", Library.CResource.GetResource("BackDensity_D1", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("BackDensity_N", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("1", Library.CResource.GetResource("BackDensity_L1", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("BackDensity_L2", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("BackDensity_L3", "", "")))
        objBackDensityItemList.Add(New v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("BackDensity_L4", "", "")))
        Return objBackDensityItemList
    End Function

    ''' <summary>
    ''' Nineteen codes from -9 to 9 in steps of 1. The resource suffix M or P plus the magnitude
    ''' matches each code, for example -3 uses Brightness_M3.
    ''' </summary>
    Public Shared Function GetBrightnessItemList() As ArrayList
        Dim objBrightnessItemList As New ArrayList
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-9", Library.CResource.GetResource("Brightness_M9", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-8", Library.CResource.GetResource("Brightness_M8", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-7", Library.CResource.GetResource("Brightness_M7", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-6", Library.CResource.GetResource("Brightness_M6", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-5", Library.CResource.GetResource("Brightness_M5", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-4", Library.CResource.GetResource("Brightness_M4", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-3", Library.CResource.GetResource("Brightness_M3", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-2", Library.CResource.GetResource("Brightness_M2", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-1", Library.CResource.GetResource("Brightness_M1", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("Brightness_0", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("1", Library.CResource.GetResource("Brightness_P1", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("Brightness_P2", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("Brightness_P3", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("Brightness_P4", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("5", Library.CResource.GetResource("Brightness_P5", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("6", Library.CResource.GetResource("Brightness_P6", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("7", Library.CResource.GetResource("Brightness_P7", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("8", Library.CResource.GetResource("Brightness_P8", "", "")))
        objBrightnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("9", Library.CResource.GetResource("Brightness_P9", "", "")))
        Return objBrightnessItemList
    End Function

    ''' <summary>
    ''' Seven codes from -9 to 9 in steps of 3. The resource suffix is the code divided by 3, so -9
    ''' uses Sharpness_M3 and 6 uses Sharpness_P2.
    ''' </summary>
    Public Shared Function GetSharpnessItemList() As ArrayList
        Dim objSharpnessItemList As New ArrayList
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-9", Library.CResource.GetResource("Sharpness_M3", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-6", Library.CResource.GetResource("Sharpness_M2", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("-3", Library.CResource.GetResource("Sharpness_M1", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("0", Library.CResource.GetResource("Sharpness_0", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("Sharpness_P1", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("6", Library.CResource.GetResource("Sharpness_P2", "", "")))
        objSharpnessItemList.Add(New v2.Library.Combo.CComboBoxListItem("9", Library.CResource.GetResource("Sharpness_P3", "", "")))
        Return objSharpnessItemList
    End Function

    ''' <summary>
    ''' Only Level1 and Level3 are offered. A stored Level2 has no matching entry here.
    ''' </summary>
    Public Shared Function GetEncipherLevelItemList() As ArrayList
        Dim objEncipherLevelItemList As New ArrayList
        objEncipherLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Level1", Library.CResource.GetResource("EncipherLevel_Level1", "", "")))
        objEncipherLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Level3", Library.CResource.GetResource("EncipherLevel_Level3", "", "")))
        Return objEncipherLevelItemList
    End Function

    ''' <summary>
    ''' Offers Type1, Type2, Type3 and Type5; no Type4 entry is produced.
    ''' </summary>
    Public Shared Function GetPermitChangeLevelItemList() As ArrayList
        Dim objPermitChangeLevelItemList As New ArrayList
        ' Na Type1
        objPermitChangeLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Type1", Library.CResource.GetResource("PermitChangeLevel_Type1", "", "")))
        ' Na Type2
        objPermitChangeLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Type2", Library.CResource.GetResource("PermitChangeLevel_Type2", "", "")))
        ' Na Type3
        objPermitChangeLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Type3", Library.CResource.GetResource("PermitChangeLevel_Type3", "", "")))
        ' Na Type5
        objPermitChangeLevelItemList.Add(New v2.Library.Combo.CComboBoxListItem("Type5", Library.CResource.GetResource("PermitChangeLevel_Type5", "", "")))

        Return objPermitChangeLevelItemList
    End Function

    ''' <summary>
    ''' Entries are added in the order 1, 4, 2, 5, 3, so the display order differs from the numeric
    ''' order of the codes. Reordering the Add calls changes what the user sees.
    ''' </summary>
    Public Shared Function GetDateStampComDateTypeItemList() As ArrayList
        Dim objDateStampComDateTypeItemList As New ArrayList
        ' Na Date1
        objDateStampComDateTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Date1", Library.CResource.GetResource("DateStampComDateType1", "", "")))
        ' Na Date4
        objDateStampComDateTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Date4", Library.CResource.GetResource("DateStampComDateType4", "", "")))
        ' Na Date2
        objDateStampComDateTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Date2", Library.CResource.GetResource("DateStampComDateType2", "", "")))
        ' Na Date5
        objDateStampComDateTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Date5", Library.CResource.GetResource("DateStampComDateType5", "", "")))
        ' Na Date3
        objDateStampComDateTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Date3", Library.CResource.GetResource("DateStampComDateType3", "", "")))

        Return objDateStampComDateTypeItemList
    End Function

    ''' <summary>
    ''' Off comes first and is followed by Time1 and Time2.
    ''' </summary>
    Public Shared Function GetDateStampComTimeTypeItemList() As ArrayList
        Dim objDateStampComTimeTypeItemList As New ArrayList
        ' Na Off
        objDateStampComTimeTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("DateStampComTimeTypeOff", "", "")))
        ' Na Time1
        objDateStampComTimeTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Time1", Library.CResource.GetResource("DateStampComTimeType1", "", "")))
        ' Na Time2
        objDateStampComTimeTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Time2", Library.CResource.GetResource("DateStampComTimeType2", "", "")))

        Return objDateStampComTimeTypeItemList
    End Function

    ''' <summary>
    ''' The codes are Convert.ToString(False) and Convert.ToString(True), "False" and "True", so the
    ''' stored setting is boolean text rather than a word like On or Off.
    ''' </summary>
    Public Shared Function GetDateStampOnly1stPageItemList() As ArrayList
        Dim objDateStampOnly1stPageItemList As New ArrayList
        ' Na False
        objDateStampOnly1stPageItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampOnly1stPage_False", "", "")))
        ' Na True
        objDateStampOnly1stPageItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("DateStampOnly1stPage_True", "", "")))
        Return objDateStampOnly1stPageItemList
    End Function
    ''' <summary>
    ''' Seven color codes. They match the page stamp and stamp color lists in order and codes, but
    ''' use DateStamp resource keys.
    ''' </summary>
    Public Shared Function GetDateStampComColorTypeItemList() As ArrayList
        Dim objDateStampComColorTypeItemList As New ArrayList

        ' Na Black
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("DateStampComColorBlack", "", "")))
        ' Na Red
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Red", Library.CResource.GetResource("DateStampComColorRed", "", "")))
        ' Na Blue
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Blue", Library.CResource.GetResource("DateStampComColorBlue", "", "")))
        ' Na Green
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Green", Library.CResource.GetResource("DateStampComColorGreen", "", "")))
        ' Na Yellow
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Yellow", Library.CResource.GetResource("DateStampComColorYellow", "", "")))
        ' Na Cyan
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Cyan", Library.CResource.GetResource("DateStampComColorCyan", "", "")))
        ' Na Magenta
        objDateStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Magenta", Library.CResource.GetResource("DateStampComColorMagenta", "", "")))

        Return objDateStampComColorTypeItemList
    End Function

    ''' <summary>
    ''' Four point sizes from 8 to 14 in steps of 2.
    ''' </summary>
    Public Shared Function GetDateStampCharacterSizeItemList() As ArrayList
        Dim objDateStampCharacterSizeItemList As New ArrayList
        ' Na Point8
        objDateStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point8", Library.CResource.GetResource("DateStampComCharacterSizePoint8", "", "")))
        ' Na Point10
        objDateStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point10", Library.CResource.GetResource("DateStampComCharacterSizePoint10", "", "")))
        ' Na Point12
        objDateStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point12", Library.CResource.GetResource("DateStampComCharacterSizePoint12", "", "")))
        ' Na Point14
        objDateStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point14", Library.CResource.GetResource("DateStampComCharacterSizePoint14", "", "")))

        Return objDateStampCharacterSizeItemList
    End Function

    ''' <summary>
    ''' The check is an exact, case-sensitive Equals against "Japan", so "japan" gets the Abroad
    ''' texts. A Nothing MarketArea throws NullReferenceException. The codes are the same in both
    ''' branches; only the resource text changes, and the keys come from the PageStamp set.
    ''' </summary>
    Public Shared Function GetDateStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList
        Dim objDateStampCharacterTypeItemList As New ArrayList
        ' Na Serif
        If MarketArea.Equals("Japan") Then
            objDateStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Japan", "", "")))
            objDateStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Japan", "", "")))
        Else
            objDateStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Abroad", "", "")))
            objDateStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad", "", "")))
        End If
        Return objDateStampCharacterTypeItemList
    End Function

    ''' <summary>
    ''' Nine positions, a three-by-three grid listed row by row from top to bottom.
    ''' </summary>
    Public Shared Function GetDateStampPositionItemList() As ArrayList
        Dim objDateStampPositionItemList As New ArrayList
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", Library.CResource.GetResource("DateStampComPositionLeftTop", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", Library.CResource.GetResource("DateStampComPositionCenterTop", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightTop", Library.CResource.GetResource("DateStampComPositionRightTop", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("DateStampComPositionLeftCenter", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("DateStampComPositionCenterCenter", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", Library.CResource.GetResource("DateStampComPositionRightCenter", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("DateStampComPositionLeftBottom", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("DateStampComPositionCenterBottom", "", "")))
        objDateStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", Library.CResource.GetResource("DateStampComPositionRightBottom", "", "")))
        Return objDateStampPositionItemList
    End Function

    ''' <summary>
    ''' The "no direction" entry uses the code "False" rather than a direction word, so callers must
    ''' treat "False" as none.
    ''' </summary>
    Public Shared Function GetDateStampHorizontalDirectionItemList() As ArrayList
        Dim objDateStampHorizontalDirectionItemList As New ArrayList
        objDateStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampComHorizontalDirectionNone", "", "")))
        objDateStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Left", Library.CResource.GetResource("DateStampComHorizontalDirectionLeft", "", "")))
        objDateStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Right", Library.CResource.GetResource("DateStampComHorizontalDirectionRight", "", "")))
        Return objDateStampHorizontalDirectionItemList
    End Function

    ''' <summary>
    ''' As with the horizontal list, "False" is the code for no vertical direction.
    ''' </summary>
    Public Shared Function GetDateStampVerticalDirectionItemList() As ArrayList
        Dim objDateStampVerticalDirectionItemList As New ArrayList
        objDateStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("DateStampComVerticalDirectionNone", "", "")))
        objDateStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Top", Library.CResource.GetResource("DateStampComVerticalDirectionTop", "", "")))
        objDateStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Bottom", Library.CResource.GetResource("DateStampComHorizontalDirectionBottom", "", "")))
        Return objDateStampVerticalDirectionItemList
    End Function

    ''' <summary>
    ''' "False" stands for the start-page choice and "True" for the start-chapter choice.
    ''' </summary>
    Public Shared Function GetPageStampStartPrintItemList() As ArrayList
        Dim objPageStampStartPrintItemList As New ArrayList
        objPageStampStartPrintItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampStartPage", "", "")))
        objPageStampStartPrintItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("PageStampStartChapter", "", "")))
        Return objPageStampStartPrintItemList
    End Function

    ''' <summary>
    ''' Entries are added in the order 1, 4, 2, 5, 3, the same pattern as the date stamp types, so
    ''' the display order is not numeric.
    ''' </summary>
    Public Shared Function GetPageStampTypeItemList() As ArrayList
        Dim objPageStampTypeItemList As New ArrayList
        ' Na Page1
        objPageStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Page1", Library.CResource.GetResource("PageStampComDatePage1", "", "")))
        ' Na Page4
        objPageStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Page4", Library.CResource.GetResource("PageStampComDatePage4", "", "")))
        ' Na Page2
        objPageStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Page2", Library.CResource.GetResource("PageStampComDatePage2", "", "")))
        ' Na Page5
        objPageStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Page5", Library.CResource.GetResource("PageStampComDatePage5", "", "")))
        ' Na Page3
        objPageStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Page3", Library.CResource.GetResource("PageStampComDatePage3", "", "")))

        Return objPageStampTypeItemList
    End Function

    ''' <summary>
    ''' Three cover choices: On, FrontOff and None.
    ''' </summary>
    Public Shared Function GetPageStampCoverItemList() As ArrayList
        Dim objPageStampCoverItemList As New ArrayList
        ' Na On
        objPageStampCoverItemList.Add(New v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("PageStampComStampCoverOn", "", "")))
        ' Na FrontOff
        objPageStampCoverItemList.Add(New v2.Library.Combo.CComboBoxListItem("FrontOff", Library.CResource.GetResource("PageStampComStampCoverFrontOff", "", "")))
        ' Na None
        objPageStampCoverItemList.Add(New v2.Library.Combo.CComboBoxListItem("None", Library.CResource.GetResource("PageStampComStampCoverNone", "", "")))

        Return objPageStampCoverItemList
    End Function

    ''' <summary>
    ''' Three codes: On, Off and Skip.
    ''' </summary>
    Public Shared Function GetPageStampCopyInsertItemList() As ArrayList
        Dim objPageStampCopyInsertItemList As New ArrayList
        objPageStampCopyInsertItemList.Add(New v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("PageStampComStampCopyInsertOn", "", "")))
        objPageStampCopyInsertItemList.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("PageStampComStampCopyInsertOff", "", "")))
        objPageStampCopyInsertItemList.Add(New v2.Library.Combo.CComboBoxListItem("Skip", Library.CResource.GetResource("PageStampComStampCopyInsertSkip", "", "")))


        Return objPageStampCopyInsertItemList
    End Function
    ''' <summary>
    ''' Same seven color codes as the date stamp list, with PageStamp resource keys.
    ''' </summary>
    Public Shared Function GetPageStampComColorTypeItemList() As ArrayList
        Dim objPageStampComColorTypeItemList As New ArrayList
        ' Na Black
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("PageStampComColorBlack", "", "")))
        ' Na Red
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Red", Library.CResource.GetResource("PageStampComColorRed", "", "")))
        ' Na Blue
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Blue", Library.CResource.GetResource("PageStampComColorBlue", "", "")))
        ' Na Green
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Green", Library.CResource.GetResource("PageStampComColorGreen", "", "")))
        ' Na Yellow
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Yellow", Library.CResource.GetResource("PageStampComColorYellow", "", "")))
        ' Na Cyan
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Cyan", Library.CResource.GetResource("PageStampComColorCyan", "", "")))
        ' Na Magenta
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Magenta", Library.CResource.GetResource("PageStampComColorMagenta", "", "")))

        Return objPageStampComColorTypeItemList
    End Function

    ''' <summary>
    ''' Same four point sizes as the date stamp list, with PageStamp resource keys.
    ''' </summary>
    Public Shared Function GetPageStampCharacterSizeItemList() As ArrayList
        Dim objPageStampCharacterSizeItemList As New ArrayList
        ' Na Point8
        objPageStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point8", Library.CResource.GetResource("PageStampComCharacterSizePoint8", "", "")))
        ' Na Point10
        objPageStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point10", Library.CResource.GetResource("PageStampComCharacterSizePoint10", "", "")))
        ' Na Point12
        objPageStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point12", Library.CResource.GetResource("PageStampComCharacterSizePoint12", "", "")))
        ' Na Point14
        objPageStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Point14", Library.CResource.GetResource("PageStampComCharacterSizePoint14", "", "")))


        Return objPageStampCharacterSizeItemList
    End Function

    ''' <summary>
    ''' Same as GetDateStampCharacterTypeItemList, including the case-sensitive "Japan" check and
    ''' the exception on Nothing.
    ''' </summary>
    Public Shared Function GetPageStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList
        Dim objPageStampCharacterTypeItemList As New ArrayList
        ' Na Serif
        If MarketArea.Equals("Japan") Then
            objPageStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Japan", "", "")))
            objPageStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Japan", "", "")))
        Else
            objPageStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Serif", Library.CResource.GetResource("PageStampComCharacterTypeSerif_Abroad", "", "")))
            objPageStampCharacterTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", Library.CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad", "", "")))
        End If
        Return objPageStampCharacterTypeItemList
    End Function

    ''' <summary>
    ''' Same three-by-three grid as the date stamp positions, with PageStamp resource keys.
    ''' </summary>
    Public Shared Function GetPageStampPositionItemList() As ArrayList
        Dim objPageStampPositionItemList As New ArrayList
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", Library.CResource.GetResource("PageStampComPositionLeftTop", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", Library.CResource.GetResource("PageStampComPositionCenterTop", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightTop", Library.CResource.GetResource("PageStampComPositionRightTop", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("PageStampComPositionLeftCenter", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("PageStampComPositionCenterCenter", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", Library.CResource.GetResource("PageStampComPositionRightCenter", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("PageStampComPositionLeftBottom", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("PageStampComPositionCenterBottom", "", "")))
        objPageStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", Library.CResource.GetResource("PageStampComPositionRightBottom", "", "")))
        Return objPageStampPositionItemList
    End Function

    ''' <summary>
    ''' "False" is the code for no horizontal direction.
    ''' </summary>
    Public Shared Function GetPageStampHorizontalDirectionItemList() As ArrayList
        Dim objPageStampHorizontalDirectionItemList As New ArrayList
        objPageStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampComHorizontalDirectionNone", "", "")))
        objPageStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Left", Library.CResource.GetResource("PageStampComHorizontalDirectionLeft", "", "")))
        objPageStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Right", Library.CResource.GetResource("PageStampComHorizontalDirectionRight", "", "")))
        Return objPageStampHorizontalDirectionItemList
    End Function

    ''' <summary>
    ''' "False" is the code for no vertical direction.
    ''' </summary>
    Public Shared Function GetPageStampVerticalDirectionItemList() As ArrayList
        Dim objPageStampVerticalDirectionItemList As New ArrayList
        objPageStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("PageStampComVerticalDirectionNone", "", "")))
        objPageStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Top", Library.CResource.GetResource("PageStampComVerticalDirectionTop", "", "")))
        objPageStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Bottom", Library.CResource.GetResource("PageStampComHorizontalDirectionBottom", "", "")))
        Return objPageStampVerticalDirectionItemList
    End Function

    ''' <summary>
    ''' Eight fixed stamp codes from Stamp1 to Stamp8.
    ''' </summary>
    Public Shared Function GetStampTypeItemList() As ArrayList
        Dim objStampTypeItemList As New ArrayList
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp1", Library.CResource.GetResource("StampComStampTypeStamp1", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp2", Library.CResource.GetResource("StampComStampTypeStamp2", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp3", Library.CResource.GetResource("StampComStampTypeStamp3", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp4", Library.CResource.GetResource("StampComStampTypeStamp4", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp5", Library.CResource.GetResource("StampComStampTypeStamp5", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp6", Library.CResource.GetResource("StampComStampTypeStamp6", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp7", Library.CResource.GetResource("StampComStampTypeStamp7", "", "")))
        objStampTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Stamp8", Library.CResource.GetResource("StampComStampTypeStamp8", "", "")))
        Return objStampTypeItemList
    End Function

    ''' <summary>
    ''' Same seven color codes as the other stamp lists, with Stamp resource keys.
    ''' </summary>
    Public Shared Function GetStampComColorTypeItemList() As ArrayList
        Dim objPageStampComColorTypeItemList As New ArrayList
        ' Na Black
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("StampComColorBlack", "", "")))
        ' Na Red
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Red", Library.CResource.GetResource("StampComColorRed", "", "")))
        ' Na Blue
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Blue", Library.CResource.GetResource("StampComColorBlue", "", "")))
        ' Na Green
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Green", Library.CResource.GetResource("StampComColorGreen", "", "")))
        ' Na Yellow
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Yellow", Library.CResource.GetResource("StampComColorYellow", "", "")))
        ' Na Cyan
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Cyan", Library.CResource.GetResource("StampComColorCyan", "", "")))
        ' Na Magenta
        objPageStampComColorTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Magenta", Library.CResource.GetResource("StampComColorMagenta", "", "")))

        Return objPageStampComColorTypeItemList
    End Function

    ''' <summary>
    ''' Codes are the boolean text "False" and "True".
    ''' </summary>
    Public Shared Function GetStampOnly1stPageItemList() As ArrayList
        Dim objStampOnly1stPageItemList As New ArrayList
        ' Na False
        objStampOnly1stPageItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampOnly1stPage_False", "", "")))
        ' Na True
        objStampOnly1stPageItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("StampOnly1stPage_True", "", "")))
        Return objStampOnly1stPageItemList
    End Function

    ''' <summary>
    ''' Only two sizes, Large and Small, unlike the point sizes used by the date and page stamps.
    ''' </summary>
    Public Shared Function GetStampCharacterSizeItemList() As ArrayList
        Dim objStampCharacterSizeItemList As New ArrayList
        ' Na Large
        objStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Large", Library.CResource.GetResource("StampComCharacterSizeLarge", "", "")))
        ' Na Small
        objStampCharacterSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Small", Library.CResource.GetResource("StampComCharacterSizeSmall", "", "")))
        Return objStampCharacterSizeItemList
    End Function

    ''' <summary>
    ''' Same three-by-three grid as the other position lists, with Stamp resource keys.
    ''' </summary>
    Public Shared Function GetStampPositionItemList() As ArrayList
        Dim objStampPositionItemList As New ArrayList
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", Library.CResource.GetResource("StampComPositionLeftTop", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", Library.CResource.GetResource("StampComPositionCenterTop", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightTop", Library.CResource.GetResource("StampComPositionRightTop", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", Library.CResource.GetResource("StampComPositionLeftCenter", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", Library.CResource.GetResource("StampComPositionCenterCenter", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", Library.CResource.GetResource("StampComPositionRightCenter", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", Library.CResource.GetResource("StampComPositionLeftBottom", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", Library.CResource.GetResource("StampComPositionCenterBottom", "", "")))
        objStampPositionItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", Library.CResource.GetResource("StampComPositionRightBottom", "", "")))
        Return objStampPositionItemList
    End Function

    ''' <summary>
    ''' "False" is the code for no horizontal direction.
    ''' </summary>
    Public Shared Function GetStampHorizontalDirectionItemList() As ArrayList
        Dim objStampHorizontalDirectionItemList As New ArrayList
        objStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampComHorizontalDirectionNone", "", "")))
        objStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Left", Library.CResource.GetResource("StampComHorizontalDirectionLeft", "", "")))
        objStampHorizontalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Right", Library.CResource.GetResource("StampComHorizontalDirectionRight", "", "")))
        Return objStampHorizontalDirectionItemList
    End Function

    ''' <summary>
    ''' "False" is the code for no vertical direction.
    ''' </summary>
    Public Shared Function GetStampVerticalDirectionItemList() As ArrayList
        Dim objStampVerticalDirectionItemList As New ArrayList
        objStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("StampComVerticalDirectionNone", "", "")))
        objStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Top", Library.CResource.GetResource("StampComVerticalDirectionTop", "", "")))
        objStampVerticalDirectionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Bottom", Library.CResource.GetResource("StampComHorizontalDirectionBottom", "", "")))
        Return objStampVerticalDirectionItemList
    End Function

    ''' <summary>
    ''' FixedStamp is always offered, and UserStamp only when the caller says user stamps exist.
    ''' ChkEntryUserStamp gives one way to work out that flag from the registered stamp list.
    ''' </summary>
    Public Shared Function GetStampTypeSelectItemList(ByVal IsEntriedUserStamp As Boolean) As ArrayList
        Dim objStampTypeSelectItemList As New ArrayList
        ' Na 固定Stamp
        objStampTypeSelectItemList.Add(New v2.Library.Combo.CComboBoxListItem("FixedStamp", Library.CResource.GetResource("StampTypeSelectFixedStamp", "", "")))
        ' Na ユーザStamp登録がある場合
        If IsEntriedUserStamp Then
            objStampTypeSelectItemList.Add(New v2.Library.Combo.CComboBoxListItem("UserStamp", Library.CResource.GetResource("StampTypeSelectUserStamp", "", "")))
        End If

        Return objStampTypeSelectItemList
    End Function

    ''' <summary>
    ''' Includes a registered stamp only when its Entry text equals "true" in any letter case. Each
    ''' item's code is DownloadFileID and its text joins ID and name with " | ". Example: ID "3" and
    ''' name "Logo" give the text "3 | Logo". An Entry of Nothing throws on ToLower.
    ''' </summary>
    Public Shared Function GetRegistStampItemList(ByVal objFileListStamp As CFileListStamp) As ArrayList
        Dim objRegistStampItemList As New ArrayList
        Dim i As Integer
        Dim strText As String
        For i = 0 To objFileListStamp.RegistFileStampList.Count - 1
            If objFileListStamp.RegistFileStampList(i).Entry.ToLower = Convert.ToString(True).ToLower Then
                strText = objFileListStamp.RegistFileStampList.Item(i).DownloadFileID & " | " & objFileListStamp.RegistFileStampList.Item(i).Name
                objRegistStampItemList.Add(New v2.Library.Combo.CComboBoxListItem(objFileListStamp.RegistFileStampList.Item(i).DownloadFileID, strText))
            End If
        Next i
        Return objRegistStampItemList
    End Function

    ''' <summary>
    ''' MixedSameWidth is always listed, and ZFold only when the device is not an A4 device. For Fax
    ''' send mode, LongOrigin is left out on Mosel17 and Mosel08. For every other send mode
    ''' LongOrigin is always listed. Example: a Mosel08 A4 device in Fax mode gets only
    ''' MixedSameWidth.
    ''' </summary>
    Public Shared Function GetSpecialOriginItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal myDeviceInfo As CDevice) As ArrayList
        Dim objSpecialOriginItemList As New ArrayList
        Dim DeviceType As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType

        ' Na MixedSameWidth
        objSpecialOriginItemList.Add(New v2.Library.Combo.CComboBoxListItem("MixedSameWidth", Library.CResource.GetResource("SpacialOrigin_MixedSameWidth", "", "")))
        If Not myDeviceInfo.IsA4Device() Then
            ' Na Zfold
            objSpecialOriginItemList.Add(New v2.Library.Combo.CComboBoxListItem("ZFold", Library.CResource.GetResource("SpacialOrigin_Zfold", "", "")))
        End If
        If objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SendMode_Fax Then
            If DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel17 AndAlso DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel08 Then
                ' Na LongOrigin
                objSpecialOriginItemList.Add(New v2.Library.Combo.CComboBoxListItem("LongOrigin", Library.CResource.GetResource("SpacialOrigin_LongOrigin", "", "")))
            End If
        Else
            objSpecialOriginItemList.Add(New v2.Library.Combo.CComboBoxListItem("LongOrigin", Library.CResource.GetResource("SpacialOrigin_LongOrigin", "", "")))
        End If
        Return objSpecialOriginItemList
    End Function

    ''' <summary>
    ''' 200 and 300 dpi are always listed, and whether 400 and 600 follow depends on the key's
    ''' stored FileFormat. CompactPdf needs a device that is neither Mosel08 nor Mosel17 with
    ''' IsFileTypeNoLicence true. OfficeOpenXml needs only IsFileTypeNoLicence true, and any other
    ''' format always gets them. A Nothing FileFormat throws on Equals.
    ''' </summary>
    Public Shared Function GetResolutionMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal myDeviceInfo As CDevice) As ArrayList
        Dim objResolutionItemList As New ArrayList
        Dim DeviceType As CDevice.DeviceModelType
        Dim Format As String = objProgramKey.ScanConfiguration.FileFormat
        DeviceType = myDeviceInfo.GetMyModelType

        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200_Mosel", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300_Mosel", "", "")))
        If Format.Equals("CompactPdf") Then
            ' Or and And here are not short-circuit, so all comparisons are evaluated. Example: a
            ' Mosel17 device with CompactPdf gets only 200 and 300, even when the licence flag is
            ' true.
            Dim isMoselModel As Boolean = DeviceType = CDevice.DeviceModelType.DeviceType_Mosel08 Or DeviceType = CDevice.DeviceModelType.DeviceType_Mosel17
            Dim isNoLicence As Boolean = myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence
            If Not isMoselModel And isNoLicence Then
                ' Na Dpi400x400
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                ' Na Dpi600x600
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
        ElseIf Format.Equals("OfficeOpenXml") Then
            If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then
                ' Na Dpi400x400
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                ' Na Dpi600x600
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
        Else
            ' Na Dpi400x400
            objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
            ' Na Dpi600x600
            objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
        End If
        Return objResolutionItemList
    End Function

    ''' <summary>
    ''' Applies the same rules as the overload above, but takes the file format as an argument
    ''' instead of reading it from the key. This lets a caller list resolutions for a format that is
    ''' not stored yet. Changes to one overload's rules need the same change in the other to keep
    ''' them equal.
    ''' </summary>
    Public Shared Function GetResolutionMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal myDeviceInfo As CDevice, ByVal myFileFormat As String) As ArrayList
        Dim objResolutionItemList As New ArrayList
        Dim DeviceType As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", Library.CResource.GetResource("ScanType_Dpi_200_200_Mosel", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi300x300", Library.CResource.GetResource("ScanType_Dpi_300_300_Mosel", "", "")))
        If myFileFormat.Equals("CompactPdf") Then
            Dim isMoselModel As Boolean = DeviceType = CDevice.DeviceModelType.DeviceType_Mosel08 Or DeviceType = CDevice.DeviceModelType.DeviceType_Mosel17
            Dim isNoLicence As Boolean = myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence
            If Not isMoselModel And isNoLicence Then
                ' Na Dpi400x400
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                ' Na Dpi600x600
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
        ElseIf myFileFormat.Equals("OfficeOpenXml") Then
            If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then
                ' Na Dpi400x400
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
                ' Na Dpi600x600
                objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
            End If
        Else
            ' Na Dpi400x400
            objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", Library.CResource.GetResource("ScanType_Dpi_400_400_Mosel", "", "")))
            ' Na Dpi600x600
            objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", Library.CResource.GetResource("ScanType_Dpi_600_600_Mosel", "", "")))
        End If

        Return objResolutionItemList
    End Function

    ''' <summary>
    ''' Always returns the same four fax resolutions, Normal to UltraSuperFine, whatever key is
    ''' passed.
    ''' </summary>
    Public Shared Function GetFaxResolutionMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objResolutionItemList As New ArrayList
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Normal", Library.CResource.GetResource("ScanType_Dpi_Normal", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fine", Library.CResource.GetResource("ScanType_Dpi_Fine", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("SuperFine", Library.CResource.GetResource("ScanType_Dpi_SuperFine", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("UltraSuperFine", Library.CResource.GetResource("ScanType_Dpi_UltraSuperFine", "", "")))
        Return objResolutionItemList
    End Function

    ''' <summary>
    ''' Seven image types are always listed, and Custom only when custom document mode is supported.
    ''' FieryScan appears only when the key already holds FieryScan, so an existing value stays
    ''' selectable but cannot be newly chosen. SimpleBinary is always last. A Nothing Type throws on
    ''' Equals.
    ''' </summary>
    Public Shared Function GetOriginalImageMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal IsSupportCustomDocumentMode As Boolean) As ArrayList
        Dim objOriginalImageItemList As New ArrayList
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Text", Library.CResource.GetResource("OriginalImage_Text", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", Library.CResource.GetResource("OriginalImage_TextPhoto", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Photo", Library.CResource.GetResource("OriginalImage_Photo", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("LowContrastOriginal", Library.CResource.GetResource("OriginalImage_LowContrastOriginal", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("TextPrintedPhoto", Library.CResource.GetResource("OriginalImage_TextPrintedPhoto", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("PrintedPhoto", Library.CResource.GetResource("OriginalImage_PrintedPhoto", "", "")))
        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("GenerationCopy", Library.CResource.GetResource("OriginalImage_GenerationCopy", "", "")))
        If IsSupportCustomDocumentMode Then
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("Custom", Library.CResource.GetResource("OriginalImage_Custom", "", "")))
        End If

        If objProgramKey.ScanConfiguration.OriginalImage.Type.Equals("FieryScan") Then
            objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("FieryScan", Library.CResource.GetResource("OriginalImage_FieryScan", "", "")))
        End If

        objOriginalImageItemList.Add(New v2.Library.Combo.CComboBoxListItem("SimpleBinary", Library.CResource.GetResource("OriginalImage_SimpleBinary", "", "")))

        Return objOriginalImageItemList
    End Function
    ''' <summary>
    ''' Always three entries, Black included, unlike GetAutoColorItemList, which drops Black outside
    ''' the All send group.
    ''' </summary>
    Public Shared Function GetAutoColorMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objColorAutoItemList As New ArrayList
        ' Na FullColor
        objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("FullColor", Library.CResource.GetResource("Color_FullColor", "", "")))
        ' Na Grayscale
        objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("Grayscale", Library.CResource.GetResource("Color_Grayscale", "", "")))
        ' Na Black
        objColorAutoItemList.Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("Color_Black", "", "")))
        Return objColorAutoItemList
    End Function

    ''' <summary>
    ''' Pdf, CompactPdf, Jpeg, Tiff and OfficeOpenXml are always listed. Xps needs a device other
    ''' than Mosel08 or Mosel17 with the licence flag true, and CompactXps also needs isCompactXPS.
    ''' Docx and Xlsx need IsHighiyEfficient on a Mosel20. Example: Mosel20 with every flag true
    ''' gives 9 entries, and Mosel08 gives 5.
    ''' </summary>
    Public Shared Function GetFileFormatMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal isCompactXPS As Boolean, ByVal IsHighiyEfficient As Boolean, ByVal myDeviceInfo As CDevice) As ArrayList
        Dim objFileFormatItemList As New ArrayList
        Dim DeviceType As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType
        ' Na Pdf
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
        ' Na CompactPdf
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("CompactPdf", Library.CResource.GetResource("ScanType_CompactPdf", "", "")))
        ' Na Jpeg
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))
        ' Na Tiff
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
        If DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel08 And DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel17 And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then ' mosel08 and mosel17
            ' Na Xps
            objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Xps", Library.CResource.GetResource("ScanFaxType_Xps", "", "")))
        End If
        If isCompactXPS Then
            If DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel08 And DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel17 And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then ' mosel08 and mosel17
                ' Na CompactXps
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("CompactXps", Library.CResource.GetResource("ScanFaxType_Compact_Xps", "", "")))
            End If
        End If
        ' Na OfficeOpenXml
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("OfficeOpenXml", Library.CResource.GetResource("ScanFaxType_OfficeOpenXml", "", "")))

        If IsHighiyEfficient Then
            If DeviceType = CDevice.DeviceModelType.DeviceType_Mosel20 Then
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Docx", Library.CResource.GetResource("ScanFaxType_Docx", "", "")))
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Xlsx", Library.CResource.GetResource("ScanFaxType_Xlsx", "", "")))
            End If
        End If

        Return objFileFormatItemList
    End Function

    ''' <summary>
    ''' Same rules and order as GetFileFormatMoselItemList, only without CompactPdf. Example:
    ''' Mosel20 with every flag true gives 8 entries. Keep the two methods in step when formats
    ''' change.
    ''' </summary>
    Public Shared Function GetFileFormatMoselItemList_NoCompactPdf(ByVal objProgramKey As DataAddress.CProgramKey, ByVal isCompactXPS As Boolean, ByVal IsHighiyEfficient As Boolean, ByVal myDeviceInfo As CDevice) As ArrayList
        Dim objFileFormatItemList As New ArrayList
        Dim DeviceType As CDevice.DeviceModelType = myDeviceInfo.GetMyModelType
        ' Na Pdf
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf", Library.CResource.GetResource("ScanFaxType_Pdf", "", "")))
        ' Na Jpeg
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Jpeg", Library.CResource.GetResource("ScanType_Jpeg", "", "")))
        ' Na Tiff
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Tiff", Library.CResource.GetResource("FaxIfaxType_Tiff", "", "")))
        If DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel08 And DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel17 And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then ' mosel08 and mosel17
            ' Na Xps
            objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Xps", Library.CResource.GetResource("ScanFaxType_Xps", "", "")))
        End If
        If isCompactXPS Then
            If DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel08 And DeviceType <> CDevice.DeviceModelType.DeviceType_Mosel17 And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsFileTypeNoLicence = True Then ' mosel08 and mosel17
                ' Na CompactXps
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("CompactXps", Library.CResource.GetResource("ScanFaxType_Compact_Xps", "", "")))
            End If
        End If
        ' Na OfficeOpenXml
        objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("OfficeOpenXml", Library.CResource.GetResource("ScanFaxType_OfficeOpenXml", "", "")))

        If IsHighiyEfficient Then
            If DeviceType = CDevice.DeviceModelType.DeviceType_Mosel20 Then
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Docx", Library.CResource.GetResource("ScanFaxType_Docx", "", "")))
                objFileFormatItemList.Add(New v2.Library.Combo.CComboBoxListItem("Xlsx", Library.CResource.GetResource("ScanFaxType_Xlsx", "", "")))
            End If
        End If

        Return objFileFormatItemList
    End Function

    Public Shared Function GetPdfMergeTypeItemList() As ArrayList
        Dim objPdfMergeTypeItemList As New ArrayList
        ' Na Image
        objPdfMergeTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Image", Library.CResource.GetResource("PdfMergeType_Image", "", "")))
        ' Na Character
        objPdfMergeTypeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Character", Library.CResource.GetResource("PdfMergeType_Character", "", "")))
        Return objPdfMergeTypeItemList
    End Function

    ''' <summary>
    ''' Starts with 14 fixed sizes from A3 to 16K_3. It then adds at most one Fls size picked by the
    ''' device's FoolsCap type, and finally the market-area sizes: 3 for Japan, 3 for China, 4 for
    ''' Abroad, and none otherwise. Example: Fools3 on a Japan device gives 14 + 1 + 3 = 18 entries.
    ''' The program key argument is not read.
    ''' </summary>
    Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice, ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objPaperSizeItemList As New ArrayList

        ' Na A3
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A3", Library.CResource.GetResource("SizeCode_A3", "", "")))
        ' Na B4
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B4", Library.CResource.GetResource("SizeCode_B4", "", "")))

        ' Na A4
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A4", Library.CResource.GetResource("SizeCode_A4", "", "")))

        ' Na B5
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B5", Library.CResource.GetResource("SizeCode_B5", "", "")))

        ' Na A5
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A5", Library.CResource.GetResource("SizeCode_A5", "", "")))

        ' Na B6
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B6", Library.CResource.GetResource("SizeCode_B6", "", "")))

        ' Na A6
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A6", Library.CResource.GetResource("SizeCode_A6", "", "")))

        ' Na 11x17
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In11x17", Library.CResource.GetResource("SizeCode_In11x17", "", "")))
        ' Na 8 1/2x14
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x14", Library.CResource.GetResource("SizeCode_In8_1_2x14", "", "")))
        ' Na 8 1/2x11
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x11", Library.CResource.GetResource("SizeCode_In8_1_2x11", "", "")))
        ' Na 7 1/4x10 1/2
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In7_1_4x10_1_2", Library.CResource.GetResource("SizeCode_In7_1_4x10_1_2", "", "")))
        ' Na 5 1/2x8 1/2
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In5_1_2x8_1_2", Library.CResource.GetResource("SizeCode_In5_1_2x8_1_2", "", "")))

        ' Na 8K
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("8K_3", Library.CResource.GetResource("SizeCode_8K_3", "", "")))

        ' Na 16K
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("16K_3", Library.CResource.GetResource("SizeCode_16K_3", "", "")))

        ' Fools1 to Fools6 map one-to-one onto Fls1 to Fls6. Other and any unlisted value add
        ' nothing.
        Select Case objDeviceInfo.WhatIsMyFoolsCap()
            ' Na Fls1
            Case CEnumDefine.FoolsCapType.Fools1
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls1", Library.CResource.GetResource("SizeCode_Fls1", "", "")))
                ' Na Fls2
            Case CEnumDefine.FoolsCapType.Fools2
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls2", Library.CResource.GetResource("SizeCode_Fls2", "", "")))
                ' Na Fls3
            Case CEnumDefine.FoolsCapType.Fools3
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls3", Library.CResource.GetResource("SizeCode_Fls3", "", "")))
                ' Na Fls4
            Case CEnumDefine.FoolsCapType.Fools4
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls4", Library.CResource.GetResource("SizeCode_Fls4", "", "")))
                ' Na Fls5
            Case CEnumDefine.FoolsCapType.Fools5
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls5", Library.CResource.GetResource("SizeCode_Fls5", "", "")))
                ' Na Fls6
            Case CEnumDefine.FoolsCapType.Fools6
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls6", Library.CResource.GetResource("SizeCode_Fls6", "", "")))
            Case CEnumDefine.FoolsCapType.Other
                ' Na No Item
            Case Else
                ' Na No Item
        End Select

        'area
        Select Case objDeviceInfo.WhatIsMyMarketArea()
            ' Na Japan
            Case CEnumDefine.MarketAreaType.Japan
                ' Na JapanesePostCard
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("JapanesePostCard", Library.CResource.GetResource("SizeCode_JapanesePostCard", "", "")))

                ' Na PhotoE
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PhotoE", Library.CResource.GetResource("SizeCode_PhotoE", "", "")))

                ' Na PhotoL
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PhotoL", Library.CResource.GetResource("SizeCode_PhotoL", "", "")))
                ' Na 中国
            Case CEnumDefine.MarketAreaType.China
                ' Na 4x6
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In4x6", Library.CResource.GetResource("SizeCode_In4x6", "", "")))
                ' Na 3x5
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In3x5", Library.CResource.GetResource("SizeCode_In3x5", "", "")))
                ' Na 225x325
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In225x325", Library.CResource.GetResource("SizeCode_In225x325", "", "")))

            Case CEnumDefine.MarketAreaType.Abroad
                '海外仕様
                ' Na PostCard4x6
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PostCard4x6", Library.CResource.GetResource("SizeCode_PostCard4x6", "", "")))
                ' Na 9x13
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("9x13", Library.CResource.GetResource("SizeCode_9x13", "", "")))
                ' Na 10x15
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("10x15", Library.CResource.GetResource("SizeCode_10x15", "", "")))
                ' Na 13x18
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("13x18", Library.CResource.GetResource("SizeCode_13x18", "", "")))

            Case Else
        End Select

        Return objPaperSizeItemList
    End Function

    ''' <summary>
    ''' Starts with 10 fixed sizes from A4 down, with no A3, B4, 11x17 or 8K. It then adds one Fls
    ''' size, the market-area sizes, and finally 5 sizes that every device gets at the end. Fools4
    ''' has no case here, so it falls to Case Else and adds no Fls entry. Example: Fools4 with
    ''' Abroad gives 10 + 0 + 4 + 5 = 19 entries.
    ''' </summary>
    Public Shared Function GetPaperSizeItemListForA4Device(ByVal objDeviceInfo As CDevice, ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim objPaperSizeItemList As New ArrayList

        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A4", Library.CResource.GetResource("SizeCode_A4", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B5", Library.CResource.GetResource("SizeCode_B5", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A5", Library.CResource.GetResource("SizeCode_A5", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B6", Library.CResource.GetResource("SizeCode_B6", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A6", Library.CResource.GetResource("SizeCode_A6", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x14", Library.CResource.GetResource("SizeCode_In8_1_2x14", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x11", Library.CResource.GetResource("SizeCode_In8_1_2x11", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In7_1_4x10_1_2", Library.CResource.GetResource("SizeCode_In7_1_4x10_1_2", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In5_1_2x8_1_2", Library.CResource.GetResource("SizeCode_In5_1_2x8_1_2", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("16K_3", Library.CResource.GetResource("SizeCode_16K_3", "", "")))

        Select Case objDeviceInfo.WhatIsMyFoolsCap()
            Case CEnumDefine.FoolsCapType.Fools1
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls1", Library.CResource.GetResource("SizeCode_Fls1", "", "")))
            Case CEnumDefine.FoolsCapType.Fools2
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls2", Library.CResource.GetResource("SizeCode_Fls2", "", "")))
            Case CEnumDefine.FoolsCapType.Fools3
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls3", Library.CResource.GetResource("SizeCode_Fls3", "", "")))
            Case CEnumDefine.FoolsCapType.Fools5
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls5", Library.CResource.GetResource("SizeCode_Fls5", "", "")))
            Case CEnumDefine.FoolsCapType.Fools6
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("Fls6", Library.CResource.GetResource("SizeCode_Fls6", "", "")))
            Case CEnumDefine.FoolsCapType.Other
                ' Na No Item
            Case Else
                ' Na No Item
        End Select

        'area
        Select Case objDeviceInfo.WhatIsMyMarketArea()

            Case CEnumDefine.MarketAreaType.Japan
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("JapanesePostCard", Library.CResource.GetResource("SizeCode_JapanesePostCard", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PhotoE", Library.CResource.GetResource("SizeCode_PhotoE", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PhotoL", Library.CResource.GetResource("SizeCode_PhotoL", "", "")))
            Case CEnumDefine.MarketAreaType.China
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In4x6", Library.CResource.GetResource("SizeCode_In4x6", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In3x5", Library.CResource.GetResource("SizeCode_In3x5", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In225x325", Library.CResource.GetResource("SizeCode_In225x325", "", "")))
            Case CEnumDefine.MarketAreaType.Abroad
                '海外仕様
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("PostCard4x6", Library.CResource.GetResource("SizeCode_PostCard4x6", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("9x13", Library.CResource.GetResource("SizeCode_9x13", "", "")))
                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("10x15", Library.CResource.GetResource("SizeCode_10x15", "", "")))

                objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("13x18", Library.CResource.GetResource("SizeCode_13x18", "", "")))

            Case Else
        End Select

        ' These five sizes are appended after the market-area block whatever the area, so they
        ' always close the list.
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("JapaneseDoublePostCard", Library.CResource.GetResource("SizeCode_JapaneseDoublePostCard", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8x10", Library.CResource.GetResource("SizeCode_In8x10", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x12_11_16", Library.CResource.GetResource("SizeCode_In8_1_2x12_11_16", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("In8x10_1_2", Library.CResource.GetResource("SizeCode_In8x10_1_2", "", "")))
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B5_ISO", Library.CResource.GetResource("SizeCode_B5_ISO", "", "")))

        Return objPaperSizeItemList
    End Function

    ''' <summary>
    ''' Builds the five list columns in SUBITEM order with widths 65, 40, 150 and 55. The address
    ''' column gets -2, which is passed to CListColumn as it is. Only the number column is centered.
    ''' </summary>
    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        Dim objListColumnCollection As New CListView.CListColumnCollection
        objListColumnCollection.Add(New CListView.CListColumn(CProgramKey.SUBITEM_EDIT_MODE, Library.CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListView.CListColumn(CProgramKey.SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
        objListColumnCollection.Add(New CListView.CListColumn(CProgramKey.SUBITEM_NAME, Library.CResource.GetResource("ListColumn_ProgramKeyName", "", ""), 150, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListView.CListColumn(CProgramKey.SUBITEM_SEND_MODE, Library.CResource.GetResource("ListColumn_SendMode", "", ""), 55, HorizontalAlignment.Left, True))
        objListColumnCollection.Add(New CListView.CListColumn(CProgramKey.SUBITEM_ADDRESS, Library.CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True))
        Return objListColumnCollection
    End Function

    ''' <summary>
    ''' ListView.Clear removes both the items and the columns, so rows must be added again after
    ''' this call. Columns are then added in the collection's order through each column's AddColumn.
    ''' </summary>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As ListView)
        lstView.Clear()
        Dim objColumnHeaderCollection As ListView.ColumnHeaderCollection = lstView.Columns
        For Each objListColumn As CListView.CListColumn In objListColumnCollection
            objListColumn.AddColumn(objColumnHeaderCollection)
        Next
    End Sub

    ''' <summary>
    ''' Keys that do not exist get full scan and fax defaults. For existing keys, a blank or zero
    ''' original size becomes "30" and a blank or zero zoom becomes "1". Every key then has an FTP
    ''' port of "0" changed to "21" and a WebDAV port of "0" changed to "80".
    ''' </summary>
    Public Shared Sub SettingDefaultCollection(ByVal objProgramKeyCollection As CProgramKeyCollection, IsA4Device As Boolean)
        For Each objProgramKey As DataAddress.CProgramKey In objProgramKeyCollection
            If objProgramKey.IsExist = False Then
                SetDefaultValue_ScanFax(objProgramKey, IsA4Device)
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
            ' Only the exact text "0" is replaced. Blank, "00" or any other port text is left as
            ' it is.
            If objProgramKey.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "0" Then
                objProgramKey.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "21"
            End If
            If objProgramKey.SendConfiguration.AddressInfo.WebDavMode.PortNo = "0" Then
                objProgramKey.SendConfiguration.AddressInfo.WebDavMode.PortNo = "80"
            End If

        Next
    End Sub

    ''' <summary>
    ''' Keeps name, send group, send mode and fax model across SetDefault(False), then puts them
    ''' back. The restore comes before SetDefaultValue_ScanFax because that method reads the key's
    ''' send mode and target model to choose a file format. ReferLicence defaults are applied last.
    ''' Every other setting is replaced by defaults.
    ''' </summary>
    Public Shared Sub SettingDefault(ByVal objProgramKey As DataAddress.CProgramKey, IsA4Device As Boolean)
        Dim strName As String = objProgramKey.Name
        Dim strSendGroup As String = objProgramKey.SendConfiguration.SendGroup
        Dim strSendMode As String = objProgramKey.SendConfiguration.AddressInfo.SendMode
        Dim strModelName As String = objProgramKey.FaxConfiguration.NetworkFaxMode.Model

        objProgramKey.SetDefault(False)
        objProgramKey.Name = strName
        objProgramKey.SendConfiguration.SendGroup = strSendGroup
        objProgramKey.SendConfiguration.AddressInfo.SendMode = strSendMode
        objProgramKey.FaxConfiguration.NetworkFaxMode.Model = strModelName
        SetDefaultValue_ScanFax(objProgramKey, IsA4Device)
        SetDefaultValue_Reffer(objProgramKey)
    End Sub

    Public Shared Sub SetDefaultValue_Reffer(ByVal objProgramKey As DataAddress.CProgramKey)
        objProgramKey.ReferLicence.SetDefault()
    End Sub

    ''' <summary>
    ''' Builds a new key to take its constructor defaults, applies the overrides below, picks a file
    ''' format from the target key's send mode and model, and then replaces the target's entire
    ''' ScanConfiguration. Any scan edits already on the key are lost.
    ''' </summary>
    Public Shared Sub SetDefaultValue_ScanFax(ByVal objProgramKey As DataAddress.CProgramKey, IsA4Device As Boolean)
        Dim objDefaultProgramKey As New DataAddress.CProgramKey ' Defaultの値をゲットするために作成
        ' For A4 devices the A4 original-size defaults are applied first. The fixed 30 by 30
        ' dimension set next is written afterwards, so it wins over any dimension SetDefaultForA4
        ' sets.
        If IsA4Device Then
            objDefaultProgramKey.ScanConfiguration.OriginalSize.SetDefaultForA4()
        End If

        objDefaultProgramKey.ScanConfiguration.OriginalImage.Type = "TextPrintedPhoto"
        objDefaultProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "30"
        objDefaultProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "30"
        objDefaultProgramKey.ScanConfiguration.OriginalErase.IsFrameErase = True

        ' SipFax and IPAddressFax on a color model get Pdf, and on any other model get Tiff plus a
        ' black, non-auto color mode. Every other send mode gets Pdf and keeps its color info.
        Select Case objProgramKey.WhatIsMySendMode

            Case CEnumDefine.SendModeType.SendMode_SipFax, CEnumDefine.SendModeType.SendMode_IPAddressFax

                ' Na カラーモデルの場合
                If objProgramKey.WhatIsMyTargetModel = CEnumDefine.TargetModelType.ModelType_Color Then
                    ' Na PDF
                    objDefaultProgramKey.ScanConfiguration.FileFormat = "Pdf"
                Else
                    ' Na TIFF
                    objDefaultProgramKey.ScanConfiguration.FileFormat = "Tiff"

                    objDefaultProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                    objDefaultProgramKey.JobCommonConfiguration.ColorInfo.Mode = "Black"
                    ' Only this monochrome fax branch changes the key's JobCommonConfiguration.
                    ' Everywhere else the defaults touch ScanConfiguration alone.
                    objProgramKey.JobCommonConfiguration.ColorInfo = objDefaultProgramKey.JobCommonConfiguration.ColorInfo.Copy
                End If

            Case Else
                ' Na PDF
                objDefaultProgramKey.ScanConfiguration.FileFormat = "Pdf"

        End Select

        objProgramKey.ScanConfiguration = objDefaultProgramKey.ScanConfiguration.Copy()
    End Sub

    ''' <summary>
    ''' NORMAL and EDIT become DEL. ADD, ERR and Import become DEL_CNCL, and any other flag is kept.
    ''' The name is cleared in every case, even when the flag is unchanged. RemoveAbbrData differs
    ''' on ERR, which it turns into DEL.
    ''' </summary>
    Public Shared Sub DeleteProgramKey(ByVal objProgramKey As DataAddress.CProgramKey)
        Select Case objProgramKey.EditFlag
            Case CEnumDefine.EEditFlag.NORMAL, CEnumDefine.EEditFlag.EDIT
                objProgramKey.EditFlag = CEnumDefine.EEditFlag.DEL
            Case CEnumDefine.EEditFlag.ADD
                objProgramKey.EditFlag = CEnumDefine.EEditFlag.DEL_CNCL
            Case CEnumDefine.EEditFlag.ERR, CEnumDefine.EEditFlag.Import
                objProgramKey.EditFlag = CEnumDefine.EEditFlag.DEL_CNCL
            Case Else
        End Select
        objProgramKey.Name = ""
    End Sub

    ''' <summary>
    ''' Three compression codes: MMR, MR and MH.
    ''' </summary>
    Public Shared Function GetCompressionItemList() As ArrayList
        Dim objCompressionItemList As New ArrayList
        objCompressionItemList.Add(New v2.Library.Combo.CComboBoxListItem("MMR", Library.CResource.GetResource("Ifax_Resolution_Mmr", "", "")))
        objCompressionItemList.Add(New v2.Library.Combo.CComboBoxListItem("MR", Library.CResource.GetResource("Ifax_Resolution_Mr", "", "")))
        objCompressionItemList.Add(New v2.Library.Combo.CComboBoxListItem("MH", Library.CResource.GetResource("Ifax_Resolution_Mh", "", "")))
        Return objCompressionItemList
    End Function

    ''' <summary>
    ''' This overload takes no arguments and always gives A3, B4 and A4 with the default texts.
    ''' </summary>
    Public Shared Function GetPaperSizeItemList() As ArrayList
        Dim objPaperSizeItemList As New ArrayList
        ' Na A3
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_A3", "", "")))

        ' Na B4
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_B4", "", "")))

        ' Na A4
        objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_A4", "", "")))

        Return objPaperSizeItemList
    End Function

    ''' <summary>
    ''' China devices get the same codes A3, B4 and A4 but Ledger, Legal and Letter texts. The
    ''' stored value does not depend on market area, only the text shown.
    ''' </summary>
    Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice) As ArrayList
        Dim objPaperSizeItemList As New ArrayList
        If objDeviceInfo.WhatIsMyMarketArea() = CEnumDefine.MarketAreaType.China Then
            ' Na A3 (Ledger)
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_Ledger", "", "")))

            ' Na B4 (Legal)
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_Legal", "", "")))

            ' Na A4 (Letter)
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_Letter", "", "")))

        Else
            ' Na A3
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A3", Library.CResource.GetResource("Ifax_Paper_A3", "", "")))

            ' Na B4
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("B4", Library.CResource.GetResource("Ifax_Paper_B4", "", "")))

            ' Na A4
            objPaperSizeItemList.Add(New v2.Library.Combo.CComboBoxListItem("A4", Library.CResource.GetResource("Ifax_Paper_A4", "", "")))
        End If

        Return objPaperSizeItemList
    End Function

    ''' <summary>
    ''' Four codes from 600_600 down to 200_100, highest first.
    ''' </summary>
    Public Shared Function GetResolutionItemList() As ArrayList
        Dim objResolutionItemList As New ArrayList
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("600_600", Library.CResource.GetResource("Ifax_Compression_600_600", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("400_400", Library.CResource.GetResource("Ifax_Compression_400_400", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("200_200", Library.CResource.GetResource("Ifax_Compression_200_200", "", "")))
        objResolutionItemList.Add(New v2.Library.Combo.CComboBoxListItem("200_100", Library.CResource.GetResource("Ifax_Compression_200_100", "", "")))
        Return objResolutionItemList
    End Function

    ''' <summary>
    ''' An empty collection gives one blank item, so the combo always has at least one entry. Codes
    ''' are matched case-sensitively against the fixed set, and unknown codes such as "ja" or "Xx"
    ''' are skipped. The output keeps the collection's order. Example: ["En", "Xx", "Ja"] gives En
    ''' and Ja.
    ''' </summary>
    Public Shared Function GetSelectLanguageItemList(ByVal SearchablePdfLanguageList As CSearchablePdfLanguageCollection) As ArrayList
        Dim langItemList As New ArrayList
        If SearchablePdfLanguageList.Count < 1 Then
            langItemList.Add(New v2.Library.Combo.CComboBoxListItem("", ""))
        Else
            For Each codeLang As CSearchablePdfLanguage In SearchablePdfLanguageList
                Select Case codeLang.Language
                    ' Na 日本語
                    Case "Ja"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Ja", "", "")))
                        ' Na 英語
                    Case "En"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_En", "", "")))
                        ' Na フランス語
                    Case "Fr"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Fr", "", "")))
                        ' Na イタリア語
                    Case "It"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_It", "", "")))
                        ' Na ドイツ語
                    Case "De"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_De", "", "")))
                        ' Na スペイン語
                    Case "Es"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Es", "", "")))
                        ' Na 簡体字
                    Case "Zh_Cn"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Zh_Cn", "", "")))
                        ' Na 繁体字
                    Case "Zh_Tw"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Zh_Tw", "", "")))
                        ' Na 韓国語
                    Case "Ko"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Ko", "", "")))
                        ' Na オランダ語
                    Case "Nl"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Nl", "", "")))
                        ' Na デンマーク語
                    Case "Da"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Da", "", "")))
                        ' Na ノルウェー語
                    Case "No"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_No", "", "")))
                        ' Na スウェーデン語
                    Case "Sv"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Sv", "", "")))
                        ' Na フィンランド語
                    Case "Fi"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Fi", "", "")))
                        ' Na ポルトガル語
                    Case "Pt"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Pt", "", "")))
                        ' Na トルコ語
                    Case "Tr"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Tr", "", "")))
                        ' Na ギリシャ語
                    Case "El"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_El", "", "")))
                        ' Na チェコ語
                    Case "Cs"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Cs", "", "")))
                        ' Na ポーランド語
                    Case "Pl"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Pl", "", "")))
                        ' Na ハンガリー語
                    Case "Hu"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Hu", "", "")))
                        ' Na スロバキア語
                    Case "Sk"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Sk", "", "")))
                        ' Na ロシア語
                    Case "Ru"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Ru", "", "")))
                        ' Na カタロニア語
                    Case "Ca"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Ca", "", "")))
                        ' Na リトアニア語
                    Case "Lt"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Lt", "", "")))
                        ' Na エストニア語
                    Case "Et"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Et", "", "")))
                        ' Na ラトビア語
                    Case "Lv"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Lv", "", "")))
                        ' Na スロベニア語
                    Case "Sl"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Sl", "", "")))
                        ' Na ルーマニア語
                    Case "Ro"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Ro", "", "")))
                        ' Na ウクライナ語
                    Case "Uk"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Uk", "", "")))
                        ' Na ブルガリア語
                    Case "Bg"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Bg", "", "")))
                        ' Na クロアチア語
                    Case "Hr"
                        langItemList.Add(New v2.Library.Combo.CComboBoxListItem(codeLang.Language, Library.CResource.GetResource("Language_Hr", "", "")))
                End Select
            Next
        End If
        Return langItemList
    End Function

#Region "OCR Setting"
    ''' <summary>
    ''' With OCR off, only ImageOnly is offered. With OCR on: OfficeOpenXml gives ImagePreference,
    ''' Docx gives three choices, Xlsx gives two, and any other format, including the default "",
    ''' gives ImageOnly.
    ''' </summary>
    Public Shared Function GetOutputTypeItemList(ByVal IsOcrEnable As Boolean, Optional ByVal sFileFormat As String = "") As ArrayList
        Dim retList As New ArrayList
        If IsOcrEnable = True Then
            Select Case sFileFormat
                Case "OfficeOpenXml"
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("ImagePreference", Library.CResource.GetResource("OutputType_ImagePreference", "", "")))
                Case "Docx"
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("TextPreference", Library.CResource.GetResource("OutputType_TextPreference", "", "")))
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("ImagePreference", Library.CResource.GetResource("OutputType_ImagePreference", "", "")))
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("ImageAndText", Library.CResource.GetResource("OutputType_ImageAndText", "", "")))
                Case "Xlsx"
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("ImageAndText", Library.CResource.GetResource("OutputType_ImageAndText", "", "")))
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("TextOnly", Library.CResource.GetResource("OutputType_TextOnly", "", "")))
                Case Else
                    retList.Add(New v2.Library.Combo.CComboBoxListItem("ImageOnly", Library.CResource.GetResource("OutputType_ImageOnly", "", "")))
            End Select
        Else
            retList.Add(New v2.Library.Combo.CComboBoxListItem("ImageOnly", Library.CResource.GetResource("OutputType_ImageOnly", "", "")))
        End If
        Return retList
    End Function

    ''' <summary>
    ''' Three codes: Pdf_A_1a, Pdf_A_1b and Off.
    ''' </summary>
    Public Shared Function GetPdf_A() As ArrayList
        Dim retList As New ArrayList
        retList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf_A_1a", Library.CResource.GetResource("Pdf_A_1a", "", "")))
        retList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf_A_1b", Library.CResource.GetResource("Pdf_A_1b", "", "")))
        retList.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Pdf_A_Off", "", "")))
        Return retList
    End Function
#End Region

    ''' <summary>
    ''' Returns True when any registered stamp's Entry converts to True. OrElse skips the conversion
    ''' once a True is found, so entries after the first True are never parsed. A non-boolean entry
    ''' before that point throws FormatException. GetRegistStampItemList compares the same field to
    ''' "true" instead of converting it.
    ''' </summary>
    Public Shared Function ChkEntryUserStamp(ByVal objFileListStamp As CFileListStamp) As Boolean
        Dim i As Integer
        Dim flgRet As Boolean = False

        For i = 0 To objFileListStamp.RegistFileStampList.Count - 1
            flgRet = flgRet OrElse Convert.ToBoolean(objFileListStamp.RegistFileStampList(i).Entry)
        Next i
        Return flgRet
    End Function

    ''' <summary>
    ''' Returns True when any stamp's Enable() is exactly "On", compared case-sensitively. The whole
    ''' list is walked even after a match, and an empty list gives False.
    ''' </summary>
    Public Shared Function ChkEntryHeaderFooterStamp(ByVal objHeaderFooterStamp As CHeaderFooterInf) As Boolean
        Dim i As Integer
        Dim flgRet As Boolean = False

        For i = 0 To objHeaderFooterStamp.HeaderFooterStampList.Count - 1
            If objHeaderFooterStamp.HeaderFooterStampList(i).Enable() = "On" Then
                flgRet = flgRet Or True
            Else
                flgRet = flgRet
            End If
        Next i
        Return flgRet
    End Function

    ''' <summary>
    ''' Builds a new collection from the clipboard keys. Ifax, SipFax, IPAddressFax, WebDav and
    ''' IPFax keys are kept only when the device supports that mode, and every other mode is always
    ''' kept. Unsupported keys are dropped without notice, so the result can be shorter. Example:
    ''' Email, Ifax and WebDav keys on a device without Ifax give two keys.
    ''' </summary>
    Public Shared Function GetPasteEnableData(ByVal objClipProgramKeyCollection As CProgramKeyCollection, ByVal objMyDeviceInfo As CDevice, ByVal objParameterInfo As CParameterInfo) As CProgramKeyCollection
        Dim objPasteEnableCollection As New CProgramKeyCollection
        Dim objProgramKey As DataAddress.CProgramKey
        For Each objClipProgramKey As DataAddress.CProgramKey In objClipProgramKeyCollection
            objProgramKey = Nothing
            Select Case objClipProgramKey.WhatIsMySendMode
                Case CEnumDefine.SendModeType.SendMode_Ifax
                    If objParameterInfo.IsSupportIfax(objMyDeviceInfo) Then
                        objProgramKey = objClipProgramKey.Copy
                    End If
                Case CEnumDefine.SendModeType.SendMode_SipFax
                    If objParameterInfo.IsSupportSipFax(objMyDeviceInfo) Then
                        objProgramKey = objClipProgramKey.Copy
                    End If
                Case CEnumDefine.SendModeType.SendMode_IPAddressFax
                    If objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) Then
                        objProgramKey = objClipProgramKey.Copy
                    End If
                Case CEnumDefine.SendModeType.SendMode_WebDav
                    If objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) Then
                        objProgramKey = objClipProgramKey.Copy
                    End If
                Case CEnumDefine.SendModeType.SendMode_IPFax
                    If objParameterInfo.IsSupportIPFaxT38(objMyDeviceInfo) Then
                        objProgramKey = objClipProgramKey.Copy
                    End If

                Case Else
                    objProgramKey = objClipProgramKey.Copy
            End Select

            ' The collection receives the result of a second Copy call on the key already taken
            ' from the clipboard entry.
            If objProgramKey IsNot Nothing Then
                objPasteEnableCollection.Add(objProgramKey.Copy)
            End If
        Next
        Return objPasteEnableCollection
    End Function

    ''' <summary>
    ''' Off and Sha256 are always offered. Sha1 is added between them only when FIPS mode is
    ''' disabled, so a FIPS device gets two entries.
    ''' </summary>
    Public Shared Function GetSignatureSettingItemList(ByVal objDevice As CDevice) As ArrayList
        Dim objItemList As New ArrayList
        objItemList.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Function_NoSetting", "", "")))

        If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
            objItemList.Add(New v2.Library.Combo.CComboBoxListItem("Sha1", Library.CResource.GetResource("SignatureSetting_ENC_SHA1", "", "")))
        End If
        objItemList.Add(New v2.Library.Combo.CComboBoxListItem("Sha256", Library.CResource.GetResource("SignatureSetting_ENC_SHA256", "", "")))

        Return objItemList
    End Function

    ''' <summary>
    ''' Within this class this private function takes the place of the Visual Basic IsNumeric. It
    ''' uses Double.TryParse under the current culture, so "1.5", "-3" and "1e3" pass, while "" and
    ''' Nothing fail. Callers then call Convert.ToInt32, which throws on any passing text that is
    ''' not a plain integer.
    ''' </summary>
    Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim dValue As Double = 0
        If Double.TryParse(sCheck, dValue) Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
End Namespace
